'Windows Forms under Mono hangs when forms are made on two threads at once: the tests run one by one.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

'The program's start: the project's part of My.MyApplication.
Public Class StartTests

    <Fact>
    Public Sub StartMakesForm1TheMainForm()
        Dim app As New Global.TicTacToe.My.MyApplication
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        GetType(Global.TicTacToe.My.MyApplication).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main = GetType(Global.TicTacToe.My.MyApplication).GetProperty("MainForm", flags).GetValue(app)
        Assert.IsType(Of Form1)(main)
        CType(main, Form).Dispose()
    End Sub
End Class
