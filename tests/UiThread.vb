Imports System.Threading

''' <summary>
''' Runs every test's form work on one long-lived STA thread, as the program runs its forms on
''' one thread, and hands exceptions back to the test.
''' </summary>
Public Module UiThread
    Private ReadOnly work As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly worker As Thread = StartWorker()

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each a In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Lets queued window messages run, as the program's message loop would.</summary>
    Public Sub Pump()
        For i = 1 To 5
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>
    ''' Starts the main form as the program does, on a copy whose licence settings this test
    ''' process sets itself.
    ''' </summary>
    Public Function StartMain(serialOk As String, Optional kunde As String = "DE_GC", Optional language As String = "DE",
                              Optional firstStart As String = "FALSE", Optional beforeShow As Action(Of MiveLix.FRM_BERECHNUNG) = Nothing) As MiveLix.FRM_BERECHNUNG
        CloseAll()
        App.Settings.SERIALOK = serialOk
        App.Settings.FIRSTSTART = firstStart
        App.Settings.KUNDE = kunde
        App.Settings.LANGUAGE = language
        Dim main = App.Forms.FRM_BERECHNUNG
        If beforeShow IsNot Nothing Then beforeShow(main)
        main.Show()
        Pump()
        Return main
    End Function

    ''' <summary>Closes every open form, so that the test gets new default instances.</summary>
    Private Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            f.Close()
            f.Dispose()
        Next
        Pump()
    End Sub
End Module
