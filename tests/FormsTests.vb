' All tests drive the program's default instances, so they stay in one class and never run in
' parallel. Each test sets the instances it used back to Nothing for the next one.
Public Class FormsTests
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        MyProject.Forms.Def = Nothing
        MyProject.Forms.TWSD = Nothing
        MyProject.Forms.Form1 = Nothing
    End Sub

    <Fact>
    Public Sub ExitClosesMainWindow()
        Dim main = MyProject.Forms.Form1
        main.Show()
        main.Button3.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub
End Class
