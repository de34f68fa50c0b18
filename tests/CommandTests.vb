''' <summary>
''' Drives the analysis through Form1's buttons on the three-bar triangle that TypeTriangle enters.
''' It checks the solver's shared arrays (Tension, Stress, fr, buckle, nbar) and what Form2 shows in
''' its report and pictures. Each test runs its body through Gui.Run, starts from NewModel and reads
''' the captions of any message boxes the analysis raised. Two helpers render a PictureBox to a
''' bitmap and scan its pixels, one for blue bars and one for a label drawn below the triangle's
''' base.
''' </summary>
Public Class CommandTests
    <Fact>
    Public Sub AnalysisOfTriangleGivesHandForcesAndReactions()
        Gui.Run(Sub()
                    NewModel()
                    TypeTriangle()
                    F1.Button3.PerformClick()
                    Assert.Empty(Gui.Captions)
                    Assert.Equal(-25 / 3, Tension(1), 6)
                    Assert.Equal(-25 / 3, Tension(2), 6)
                    Assert.Equal(20 / 3, Tension(3), 6)
                    ' Each stress here is its force divided by 5: -25/3 ÷ 5 = -5/3 for bar 1 and
                    ' 20/3 ÷ 5 = 4/3 for the base.
                    Assert.Equal(-5 / 3, Stress(1), 6)
                    Assert.Equal(4 / 3, Stress(3), 6)
                    ' fr is 1-based with two entries per node, x then z, so entries 1 to 6 cover
                    ' nodes 1 to 3; each support takes -5 in z (upward, since z points down), and
                    ' node 3 shows its applied 10.
                    Assert.Equal({0.0, -5.0, 0.0, -5.0, 0.0, 10.0}, fr.Skip(1).Take(6).Select(Function(v) Math.Round(v, 6)))
                    Dim text = F2.TextBox1.Text
                    Assert.Contains(" Element# 1: -8.333333 [Stress: -1.666667]", text)
                    Assert.Contains(" Element# 3: 6.666667 [Stress: 1.333333]", text)
                    Assert.Contains(" Node# 2: 0, -5", text)
                    Assert.Contains(" Node# 3: 0, 10", text)
                    ' tposdisp, tposstress and tposforce hold where each section of the report
                    ' starts in TextBox1, and the buttons below scroll to them by setting
                    ' SelectionStart.
                    Assert.StartsWith("Displacements", text.Substring(tposdisp))
                    Assert.StartsWith("Axial forces", text.Substring(tposstress))
                    Assert.StartsWith("Applied (reaction) forces", text.Substring(tposforce))
                    Assert.True(F2.Visible)
                    Assert.Equal("0", F2.TextBox2.Text)
                    ' Button3 switches to the stress picture and selects the axial-force section;
                    ' Button4 returns to the force picture and its section.
                    F2.Button3.PerformClick()
                    Assert.True(F2.PictureBox3.Visible)
                    Assert.Equal(tposstress, F2.TextBox1.SelectionStart)
                    F2.Button4.PerformClick()
                    Assert.True(F2.PictureBox1.Visible)
                    Assert.Equal(tposforce, F2.TextBox1.SelectionStart)
                End Sub)
    End Sub

    <Fact>
    Public Sub UnloadedTriangleDrawsItsResultsWithoutError()
        Gui.Run(Sub()
                    NewModel()
                    TypeTriangle()
                    ' TextBox10 is node 3's Fz box (4 × 3 − 2), so the apex carries no load and
                    ' every bar force is 0.
                    F1.TextBox10.Text = "0"
                    F1.Button3.PerformClick()
                    Assert.Empty(Gui.Captions)
                    Assert.Equal({0.0, 0.0, 0.0}, Tension.Skip(1).Take(3))
                    ' With every force at 0, no bar is in tension, so neither picture contains
                    ' blue; the base bar's label of 0 is drawn beneath the base.
                    Assert.False(HasBlue(F2.PictureBox1))
                    Assert.False(HasBlue(F2.PictureBox2))
                    Assert.True(LabelUnderBase(F2.PictureBox2))
                End Sub)
    End Sub

    <Fact>
    Public Sub SlenderBarInCompressionBuckles()
        Gui.Run(Sub()
                    NewModel()
                    TypeTriangle()
                    ' Bar 1 keeps its -25/3 compression but gets inertia 0.001, so only it is
                    ' flagged; bar 2 has the same force with inertia 2 and is not.
                    TypeElement(1, 1, 3, "0.001")
                    F1.Button3.PerformClick()
                    Assert.Equal({1, 0, 0}, buckle.Skip(1).Take(3))
                    Dim lines = F2.TextBox1.Lines
                    Assert.Contains("Buckled", lines.Single(Function(l) l.StartsWith(" Element# 1:")))
                    Assert.DoesNotContain("Buckled", lines.Single(Function(l) l.StartsWith(" Element# 2:")))
                End Sub)
    End Sub

    <Fact>
    Public Sub LoadOnFixedDofIsReportedAndDropped()
        Gui.Run(Sub()
                    NewModel()
                    TypeTriangle()
                    ' TextBox2 is node 1's Fz box (4 × 1 − 2), a direction fixed by its support,
                    ' so the load is reported and ignored: the reaction and the bar forces keep
                    ' their triangle values.
                    F1.TextBox2.Text = "4"
                    F1.Button3.PerformClick()
                    Assert.Equal({"Error at Loading Specification!"}, Gui.Captions)
                    Assert.Equal(-5.0, fr(2), 6)
                    Assert.Equal(-25 / 3, Tension(1), 6)
                    ' A load at the free end of one bar of factor 1 hanging from a support is kept.
                    NewModel()
                    TypeNode(1, "0", "0", "0", "0", True, True)
                    ' Node 2 hangs 5 below node 1 (z points down) and is fixed in x only, with a
                    ' load of 10 downward; the single vertical bar carries it as a tension of 10.
                    TypeNode(2, "0", "5", "0", "10", True, False)
                    F1.Button1.PerformClick()
                    TypeElement(1, 1, 2)
                    F1.Button3.PerformClick()
                    Assert.Empty(Gui.Captions)
                    Assert.Equal(10.0, Tension(1), 6)
                End Sub)
    End Sub

    <Fact>
    Public Sub ElementWithoutEndNodeStopsTheAnalysis()
        Gui.Run(Sub()
                    NewModel()
                    TypeTriangle()
                    ' TextBox20 is element 4's start-node box (5 × 4), so element 4 gets a start
                    ' node but no end node, and the analysis stops before Form2 opens.
                    Box(F3, 20).Text = "2"
                    F1.Button3.PerformClick()
                    Assert.Equal({"Error of specification of node"}, Gui.Captions)
                    Assert.False(F2.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub ElementsSurviveClosingForm3()
        Gui.Run(Sub()
                    NewModel()
                    TypeTriangle()
                    ' Closing Form3 must not lose the elements: Button1 opens it again with the
                    ' three bars still in nbar (start node in row 1, end node in row 2) and
                    ' element 2's start-node box TextBox10 still showing 2.
                    F3.Close()
                    F1.Button1.PerformClick()
                    Assert.True(F3.Visible)
                    Assert.Equal(3, nel)
                    Assert.Equal({1, 3, 2, 3, 1, 2}, {nbar(1, 1), nbar(2, 1), nbar(1, 2), nbar(2, 2), nbar(1, 3), nbar(2, 3)})
                    Assert.Equal("2", F3.TextBox10.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub PreviewAfterAnalysisDrawsPreviewAndNewResets()
        Gui.Run(Sub()
                    NewModel()
                    TypeTriangle()
                    F1.Button3.PerformClick()
                    Assert.True(HasBlue(F2.PictureBox1))
                    nn = 0
                    F1.Button2.PerformClick()
                    ' Preview sets Dpreview, empties the report and redraws PictureBox1 without
                    ' the blue tension bars that the analysis left.
                    Assert.True(Dpreview)
                    Assert.Equal("", F2.TextBox1.Text)
                    Assert.Equal("0", F2.TextBox2.Text)
                    Assert.False(HasBlue(F2.PictureBox1))
                    ' New resets to the one-node, one-element model: node 3's x goes back to -10,
                    ' and its load and node 1's support are cleared, both in the arrays and in the
                    ' boxes of Form1 and Form3.
                    F1.Button4.PerformClick()
                    Assert.Equal({1, 1}, {node, nel})
                    Assert.Equal({-10.0, 0.0, 0}, {x(1, 3), force(6), mfixed(1)})
                    Assert.Equal({"-10", "0"}, {F1.TextBox13.Text, F1.TextBox10.Text})
                    Assert.False(F1.CheckBox2.Checked)
                    Assert.Equal({"-1", "1"}, {F3.TextBox15.Text, F3.TextBox4.Text})
                End Sub)
    End Sub

    ''' <summary>Renders the picture as it paints; the bars of the displaced shape in tension are blue.</summary>
    Private Function HasBlue(picture As PictureBox) As Boolean
        ' DrawToBitmap renders the control as it paints. Pixels are compared by ToArgb because
        ' Color equality also compares names, so Color.Blue would not equal a pixel read back. The
        ' scan returns at the first blue pixel.
        Using bmp As New Bitmap(picture.Width, picture.Height)
            picture.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
            For i = 0 To bmp.Width - 1
                For j = 0 To bmp.Height - 1
                    If bmp.GetPixel(i, j).ToArgb() = Color.Blue.ToArgb() Then Return True
                Next
            Next
        End Using
        Return False
    End Function

    ''' <summary>
    ''' Renders the picture; True when black is drawn below its lowest row that is black over half
    ''' its width (the triangle's base), where the base bar's label sits when its force is 0.
    ''' </summary>
    Private Function LabelUnderBase(picture As PictureBox) As Boolean
        Using bmp As New Bitmap(picture.Width, picture.Height)
            picture.DrawToBitmap(bmp, New Rectangle(0, 0, bmp.Width, bmp.Height))
            ' blackIn counts the black pixels in row j, and base is the lowest row that is black
            ' over more than half the width. Rows from base + 2 to the bottom are then searched,
            ' leaving one row of margin for the base line; for a picture 100 pixels high with base
            ' 80, that is rows 82 to 99.
            Dim blackIn = Function(j As Integer) Enumerable.Range(0, bmp.Width).Count(Function(i) bmp.GetPixel(i, j).ToArgb() = Color.Black.ToArgb())
            Dim base = Enumerable.Range(0, bmp.Height).Last(Function(j) blackIn(j) > bmp.Width \ 2)
            Return Enumerable.Range(base + 2, bmp.Height - base - 2).Any(Function(j) blackIn(j) > 0)
        End Using
    End Function
End Class
