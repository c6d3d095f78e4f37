Imports System.Threading

''' <summary>
''' Runs a test body on its own STA thread, as the program's UI thread, and closes every form it
''' opened. Each thread gets fresh default instances (Kumite, Form1, Form2, ...).
''' </summary>
Module Ui
    Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(
            Sub()
                Try
                    body()
                Catch ex As Exception
                    failure = ex
                Finally
                    For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                        f.Dispose()
                    Next
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        thread.Join()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Processes window messages, timers among them, for ms milliseconds.</summary>
    Sub Pump(ms As Integer)
        Dim until = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Thread.Sleep(5)
        Loop While DateTime.Now < until
    End Sub

    ''' <summary>The program's default form instances of this thread.</summary>
    ReadOnly Property Forms As Global.test.My.MyProject.MyForms
        Get
            Return Global.test.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Shows the program's main window, as the start does.</summary>
    Function ShowKumite() As Global.test.Kumite
        Dim k = Forms.Kumite
        k.Show()
        Application.DoEvents()
        Return k
    End Function
End Module
