Imports System.Xml
Imports System.Windows.Forms
Public NotInheritable Class Startup
    ''' <summary>
    ''' The translation file is expected in the application's startup folder and is reopened by each
    ''' read_xml call.
    ''' </summary>
    Dim Translationfile As String = Application.StartupPath & "\TRANSLATION_CALC.xml"
    Protected Overrides Sub SetVisibleCore(ByVal value As Boolean)
        ' Only the first call is intercepted: it creates the window handle and hides the form
        ' unless KUNDE matches one of the four customers below. Later calls pass value through
        ' unchanged.
        If Not Me.IsHandleCreated Then
            Me.CreateHandle()
            value = False

            'Auswertung Kunde in welchem Angebot starten soll
            If My.Settings.KUNDE.ToLower = "de_pum" Then value = True
            If My.Settings.KUNDE.ToLower = "at_at" Then value = True
            If My.Settings.KUNDE.ToLower = "de_gc" Then value = True
            If My.Settings.KUNDE.ToLower = "cz_gc" Then value = True


        End If
        MyBase.SetVisibleCore(value)
    End Sub
    Private Sub Startup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Auswertung Kunde und auswahl dessen Logos
        If My.Settings.KUNDE.ToLower = "de_pum" Then Me.BackgroundImage = My.Resources.startup_vn_velnetra
        If My.Settings.KUNDE.ToLower = "at_at" Then Me.BackgroundImage = My.Resources.startup_vn_velnetra
        If My.Settings.KUNDE.ToLower = "de_gc" Then Me.BackgroundImage = My.Resources.Startup_Jalvarex
        If My.Settings.KUNDE.ToLower = "cz_gc" Then Me.BackgroundImage = My.Resources.startup_vn_velnetra

        'Anzeige Formtitel mit Version
        FORMTITEL.Text = CStr(read_xml("/TRANSLATION/BERECHNUNG/TITLE", Translationfile, My.Settings.LANGUAGE))
        L_VERSION.Text = CStr(check_version())


    End Sub
    Private Function read_xml(ByVal search As String, ByVal datei As String, ByVal node As String) As Object
        Dim xdocu As New XPath.XPathDocument(datei)
        Dim value As Object = Nothing
        ' Every match is visited and each overwrites value, so the last match wins. No match
        ' returns Nothing.
        With xdocu.CreateNavigator.Select(search)
            Do While .MoveNext
                With .Current
                    value = .SelectSingleNode(CStr(node & "")).Value
                End With
            Loop
        End With
        Return value
    End Function
End Class
