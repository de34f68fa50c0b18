''' <summary>
''' Types node rows into Form1 through TypeNode and the box setters, and checks that each change
''' reaches the shared model at once: node, ee, the coordinates x, the load vector force and the
''' support flags mfixed. The tests also pin the rules of the table: boxes of nodes beyond the count
''' refuse input, only the last node can be removed, and each support box sets and clears only its
''' own direction.
''' </summary>
Public Class NodeTableTests
    <Fact>
    Public Sub TriangleTypedIntoForm1IsTheModel()
        Gui.Run(Sub()
                    NewModel()
                    TypeNode(1, "0", "0", "0", "0", True, True)
                    TypeNode(2, "8", "0", "1.5", "0", False, True)
                    TypeNode(3, "4", "-3", "0", "10", False, False)
                    F1.TextBox1.Text = "210"
                    Assert.Equal(3, node)
                    Assert.Equal(210.0, ee)
                    ' x(1, n) holds node n's x and x(2, n) its z.
                    Assert.Equal({0.0, 8.0, 4.0}, {x(1, 1), x(1, 2), x(1, 3)})
                    Assert.Equal({0.0, 0.0, -3.0}, {x(2, 1), x(2, 2), x(2, 3)})
                    ' force and mfixed use two 1-based slots per node, x at 2n − 1 and z at 2n:
                    ' node 2's Fx of 1.5 lands in slot 3, node 3's Fz of 10 in slot 6, and node
                    ' 2's z support in mfixed(4).
                    Assert.Equal({0.0, 0.0, 1.5, 0.0, 0.0, 10.0}, force.Skip(1).Take(6))
                    Assert.Equal({1, 1, 0, 1, 0, 0}, mfixed.Skip(1).Take(6))
                End Sub)
    End Sub

    <Fact>
    Public Sub UnusedNodeTakesNoInput()
        Gui.Run(Sub()
                    NewModel()
                    ' After New only node 1 is in use, so TextBox13 (node 3's x) reverts to -10,
                    ' and node 2's z, Fz and z-support box revert to 0 and unchecked, leaving the
                    ' arrays and the count of 1 unchanged.
                    F1.TextBox13.Text = "4"
                    Assert.Equal("-10", F1.TextBox13.Text)
                    Assert.Equal(-10.0, x(1, 3))
                    F1.TextBox8.Text = "5"
                    F1.TextBox6.Text = "3"
                    F1.CheckBox3.Checked = True
                    Assert.Equal("0", F1.TextBox8.Text)
                    Assert.Equal("0", F1.TextBox6.Text)
                    Assert.False(F1.CheckBox3.Checked)
                    Assert.Equal(0.0, x(2, 2))
                    Assert.Equal(0.0, force(4))
                    Assert.Equal(0, mfixed(4))
                    Assert.Equal(1, node)
                End Sub)
    End Sub

    <Fact>
    Public Sub OnlyTheLastNodeCanBeRemoved()
        Gui.Run(Sub()
                    NewModel()
                    TypeNode(2, "8", "0", "0", "0", False, False)
                    TypeNode(3, "4", "-3", "0", "0", False, False)
                    ' Clearing node 2's x while node 3 exists is refused. Typing -1 into node 3's
                    ' x, the last node, removes it and shows -10 as for an unused node, dropping
                    ' the count to 2.
                    F1.TextBox9.Text = ""
                    Assert.Equal("8", F1.TextBox9.Text)
                    Assert.Equal(8.0, x(1, 2))
                    Assert.Equal(3, node)
                    F1.TextBox13.Text = "-1"
                    Assert.Equal("-10", F1.TextBox13.Text)
                    Assert.Equal(-10.0, x(1, 3))
                    Assert.Equal(2, node)
                    ' Node 1's x box refuses -2 and stays at 0.
                    F1.TextBox5.Text = "-2"
                    Assert.Equal("0", F1.TextBox5.Text)
                    Assert.Equal(0.0, x(1, 1))
                End Sub)
    End Sub

    <Fact>
    Public Sub SupportBoxSetsAndClearsItsOwnDirection()
        Gui.Run(Sub()
                    NewModel()
                    TypeNode(2, "8", "0", "0", "0", False, False)
                    ' CheckBox4 is node 2's x support (2 × 2) and writes mfixed(3); CheckBox3 is
                    ' its z support and writes mfixed(4). Unchecking one leaves the other's flag
                    ' as it is.
                    F1.CheckBox4.Checked = True
                    Assert.Equal({1, 0}, {mfixed(3), mfixed(4)})
                    F1.CheckBox3.Checked = True
                    F1.CheckBox4.Checked = False
                    Assert.Equal({0, 1}, {mfixed(3), mfixed(4)})
                    F1.CheckBox3.Checked = False
                    Assert.Equal({0, 0}, {mfixed(3), mfixed(4)})
                End Sub)
    End Sub
End Class
