' Shared helpers for the forms. They turn blank or "r"/"R" input into zero, round numbers up or to
' two decimals, and hold calculation constants and a file dialog filter. They also build the
' version text that forms append to their titles, which depends on how the program was installed
' and on settings flags.
Imports System.Xml.XPath
Module Public_function
    ''' <summary>
    ''' Returns 0 for an empty string, "r" or "R"; any other input comes back unchanged.
    ''' </summary>
    Public Function is_leer(ByVal feld)
        If feld = "" Then
            Return 0
        End If
        If feld = "r" Then
            Return 0
        End If
        If feld = "R" Then
            Return 0
        End If

        Return feld
    End Function
    Public Const HK_MAX As Double = 120
    Public Const HK_RUNDER As Double = 25.26
    Public Const TACKER_MULTI As Double = 3.0
    Public Const PESTREIFEN_MULTI As Double = 0.05
    Public Const MULTISET_RUNDER As Double = 60
    Public Const Klebe_MULTI As Double = 1.5
    Public Const klemmleiste_multi As Double = 14.0
    Public Const klemmleiste_therm As Double = 6.0
    ''' <summary>
    ''' The text uses the "description|pattern" format of file dialog filters.
    ''' </summary>
    Public Const file_filter As String = "GALRAFEN - Berechnung (*.fml)|*.fml"

    Public Function Aufrunden(zahl As Double)
        ' -Int(-x) rounds toward positive infinity: 2.1 gives -Int(-2.1) = -(-3) = 3, and -2.1
        ' gives -Int(2.1) = -2.
        Return CInt(-Int(-zahl))
    End Function
    Public Function Runden_Komma(zahl As Double)
        ' Math.Round without a mode rounds halves to even, so 0.125 becomes 0.12, not 0.13.
        Return Math.Round(zahl, 2)
    End Function

    Public Function check_version()
        Dim assVersion = My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build & "." & My.Application.Info.Version.Revision
        Dim nstr
        ' The offline marker file takes precedence, so its VERSION value is used even for a
        ' network-deployed install.
        If System.IO.File.Exists(Application.StartupPath & "\NONETINST.XML") = True Then
            nstr = read_xml("/GALRAFEN/OFFLINE", Application.StartupPath & "\NONETINST.XML", "VERSION")

        ElseIf My.Application.IsNetworkDeployed Then
            ' nstr is still Nothing here, so the result begins with a space before the deployment
            ' version.
            nstr = nstr + " " + My.Application.Deployment.CurrentVersion.ToString
        Else
            nstr = "xcopyinstall - Assembly" & assVersion
        End If

        If My.Settings.TEST = "TRUE" Then nstr = "TESTVERSION !!! " + nstr
        ' This prefix is added after the test prefix, so the serial warning comes first when both
        ' flags apply.
        If Not My.Settings.SERIALOK = "TRUE" Then
            nstr = "~~ missing Serial ~~ " + nstr
        End If
        Return nstr

    End Function
    Private Function read_xml(search As String, datei As String, node As String)
        Dim xm As XPathDocument = New XPathDocument(datei)
        Dim mystream As XPathNodeIterator
        Dim myreader As XPathNavigator = xm.CreateNavigator()
        mystream = myreader.Select(search)
        Dim Value
        Do While mystream.MoveNext
            Value = mystream.Current.SelectSingleNode(node & "").Value
        Loop
        Return Value
    End Function

End Module
