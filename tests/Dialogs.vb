Imports System.Runtime.ExceptionServices

Module Dialogs
    ' Shows the dialog modally, as the program does, runs the test's steps from its message loop once
    ' it is up, and closes it if the steps did not.
    Sub ShowDialog(ByVal form As Form, ByVal steps As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim run = Sub()
                      Try
                          steps()
                      Catch ex As Exception
                          failure = ExceptionDispatchInfo.Capture(ex)
                      End Try
                      If Not form.IsDisposed Then form.Close()
                  End Sub
        AddHandler form.Shown, Sub() form.BeginInvoke(run)
        form.ShowDialog()
        If failure IsNot Nothing Then failure.Throw()
    End Sub
End Module
