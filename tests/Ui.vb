Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's forms as its UI thread does. Default instances and My.Application belong to
''' the thread that asks for them, so each test runs on a new thread of its own.
''' </summary>
Friend Module Ui

    Sub OnUiThread(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Try
                                         body()
                                     Catch ex As Exception
                                         failure = ex
                                     Finally
                                         CloseOpenForms()
                                     End Try
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        Assert.True(thread.Join(60000), "the UI thread did not end")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    Sub CloseOpenForms()
        For Each form As Form In Application.OpenForms.Cast(Of Form).ToList()
            form.Close()
        Next
    End Sub

    ''' <summary>
    ''' Starts the program as Main does, in a new process's state: My.Settings has not yet hooked its
    ''' save on exit. Once the splash has handed over to frmMain, runs the script, closes every form
    ''' and waits for the program to end.
    ''' </summary>
    Sub RunProgram(ByVal script As Action)
        GetType(Media_Player_X10.My.MySettings).GetField("addedHandler", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, False)
        OnUiThread(Sub()
                       Dim failure As Exception = Nothing
                       Dim handedOver = False
                       Dim driver As New System.Windows.Forms.Timer With {.Interval = 50}
                       AddHandler driver.Tick, Sub()
                                                   Dim open = Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name).ToList()
                                                   If Not open.SequenceEqual({"frmMain"}) OrElse Not Media_Player_X10.My.Forms.frmMain.Visible Then Return
                                                   driver.Stop()
                                                   handedOver = True
                                                   Try
                                                       script()
                                                   Catch ex As Exception
                                                       failure = ex
                                                   End Try
                                                   CloseOpenForms()
                                               End Sub
                       driver.Start()
                       Media_Player_X10.My.MyApplication.Main(New String() {})
                       If failure IsNot Nothing Then Throw failure
                       Assert.True(handedOver, "the splash never handed over to frmMain alone")
                   End Sub)
    End Sub

    ''' <summary>Clicks the button, answers each message box it shows and returns their texts.</summary>
    Function ClickAndAnswer(ByVal button As Button) As List(Of String)
        Dim texts As New List(Of String)
        Dim answerer As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler answerer.Tick, Sub()
                                      For Each box As Form In Application.OpenForms.Cast(Of Form).Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                                          ' Mono's message box keeps its text in this field
                                          texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                          box.Close()
                                      Next
                                  End Sub
        answerer.Start()
        button.PerformClick()
        answerer.Stop()
        Return texts
    End Function

    Sub Fill(ByVal dialog As Create_a_Username_And_password, ByVal userName As String, ByVal password As String, ByVal again As String, ByVal recoveryCode As String)
        dialog.TextBox2.Text = userName
        dialog.TextBox6.Text = password
        dialog.TextBox5.Text = again
        dialog.TextBox8.Text = recoveryCode
    End Sub

End Module
