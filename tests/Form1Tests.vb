Public Class Form1Tests

    <Fact>
    Public Sub ProgramOpensForm1AsItsMainWindow()
        Dim program As Assembly = GetType(Form1).Assembly
        Dim app As Object = Activator.CreateInstance(program.EntryPoint.DeclaringType, True)
        Dim hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Assert.IsType(Of Form1)(app.GetType().GetProperty("MainForm", hidden).GetValue(app))
    End Sub

    <Fact>
    Public Sub GettingTheSerialShowsSizeAndSerialOfThatDrivesDisk()
        Using form As New Form1()
            form.Show()
            form.Controls("TextBox1").Text = "d"
            CType(form.Controls("Button1"), Button).PerformClick()
            Assert.Equal("8:Z4Y0ABCD", form.Controls("TextBox2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub RegisteringReachesDoRegAndReturns()
        Using form As New Form1()
            form.Show()
            form.Controls("TextBox3").Text = "aaa"
            form.Controls("TextBox4").Text = "bbbb"
            Assert.Null(Record.Exception(Sub() CType(form.Controls("Button2"), Button).PerformClick()))
        End Using
    End Sub
End Class
