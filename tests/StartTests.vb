Public Class StartTests
    ''' <summary>
    ''' Runs the program as its Main does. While it runs, Form1 shows the model that zapvariables
    ''' sets up, in Form1 and in the Form3 that Element Data opens, its element count
    ''' included; closing Form1 ends the run, even with Form3 open.
    ''' </summary>
    <Fact>
    Public Sub StartShowsForm1WithTheDefaultModelAndClosingItEnds()
        Gui.Run(Sub()
                    Dim seen As String = Nothing
                    Dim tick As New System.Windows.Forms.Timer With {.Interval = 200}
                    AddHandler tick.Tick, Sub()
                                              tick.Stop()
                                              F1.Button1.PerformClick()
                                              seen = String.Join(" ", F1.Visible, ee, F1.TextBox1.Text, F1.TextBox9.Text, node, F3.TextBox5.Text, F3.TextBox4.Text, F3.TextBox10.Text, F3.TextBox256.Text)
                                              F1.Close()
                                          End Sub
                    Truss_P.My.MyProject.Forms.Form1 = Nothing
                    ee = 1
                    tick.Start()
                    Truss_P.My.MyProject.Application.Run(New String() {})
                    Assert.Equal("True 2000 2000 -10 1 1 1 -1 1", seen)
                End Sub)
    End Sub
End Class
