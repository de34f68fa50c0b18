Public Class StartTests
    <Fact>
    Public Sub StartMakesForm1TheMainFormAndLoadsTheDefaultModel()
        Gui.Run(Sub()
                    Truss_P.My.MyProject.Forms.Form1 = Nothing
                    Dim app = Truss_P.My.MyProject.Application
                    Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
                    GetType(WindowsFormsApplicationBase).GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
                    Dim main = CType(GetType(WindowsFormsApplicationBase).GetProperty("MainForm", flags).GetValue(app), Form)
                    Assert.Same(F1, main)
                    ee = 1
                    main.Show()
                    Assert.Equal(2000.0, ee)
                    Assert.Equal("2000", F1.TextBox1.Text)
                    Assert.Equal("-10", F1.TextBox9.Text)
                    Assert.Equal(1, node)
                    Assert.Equal("1", F3.TextBox5.Text)
                    Assert.Equal("1", F3.TextBox4.Text)
                    Assert.Equal("-1", F3.TextBox10.Text)
                End Sub)
    End Sub
End Class
