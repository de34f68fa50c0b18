''' <summary>
''' Collects a model of up to 28 nodes into shared arrays and starts its preview and analysis. Node
''' n's x and z go to x(1, n) and x(2, n), its two loads to force(2n-1) and force(2n), its two
''' restraint flags (1 or 0) to mfixed(2n-1) and mfixed(2n), and TextBox1 sets ee. Nodes form an
''' unbroken chain from node 1: node n takes input only while x(1, n-1) is not negative, and node
''' holds the highest node index started so far. A guarded handler whose node is unused writes the
''' stored value back into its control, so the screen keeps matching the arrays. Button2 previews
''' and Button3 solves, both reading these arrays; Button3 also reads nn, which this form sets only
''' in Button2; Load and Button4 reset everything through zapvariables.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Runs the same reset as Button4 when the form first loads, so every node handler starts from
    ''' the values zapvariables leaves in x, force and mfixed.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        zapvariables()
    End Sub

    ''' <summary>
    ''' Val reads the leading number, skips blanks and stops at the first character it cannot parse,
    ''' so "2.1e5" gives 210000, "200 GPa" gives 200 and an empty box gives 0. Button3 divides every
    ''' printed displacement by this ee.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ee = Val(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' x of node 1, which always exists: an empty or negative entry is replaced by the stored x.
    ''' </summary>
    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        ' Val("") is 0, so the empty test is what stops a blank box from storing 0; typing "-5"
        ' fails the second test instead and the stored x is written back.
        If TextBox5.Text <> "" And Val(TextBox5.Text) >= 0 Then
            x(1, 1) = Val(TextBox5.Text)
        Else
            ' Assigning Text raises TextChanged again. That pass sees the written-back number and
            ' stores the same value, or, if the stored value is negative, writes identical text,
            ' which raises no further event, so the echo always stops after one extra pass.
            TextBox5.Text = x(1, 1)
        End If
    End Sub

    ''' <summary>
    ''' Node 1's z has neither a chain guard nor a range check: a negative value is kept, and an
    ''' empty box stores 0.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        x(2, 1) = Val(TextBox4.Text)
    End Sub

    ''' <summary>
    ''' force(1) and force(2) (TextBox2) are node 1's load pair, in the same DOF order Button3 uses
    ''' for f(1) and f(2), x first and then z.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        force(1) = Val(TextBox3.Text)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        force(2) = Val(TextBox2.Text)
    End Sub

    ''' <summary>
    ''' The checkbox numbering is crossed against the flags: CheckBox2 sets mfixed(1) and CheckBox1
    ''' sets mfixed(2), and every node keeps that pattern, CheckBox(2n) to mfixed(2n-1) and
    ''' CheckBox(2n-1) to mfixed(2n).
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            mfixed(1) = 1
        Else
            mfixed(1) = 0
        End If
    End Sub

    ''' <summary>
    ''' Node 1's second flag has no guard, unlike the flags of nodes 2 to 28; a checked box stores 1
    ''' and an unchecked one 0.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            mfixed(2) = 1
        Else
            mfixed(2) = 0
        End If
    End Sub

    ''' <summary>
    ''' x of node 2. A node is used while x(1, n) is not negative; zapvariables marks an unused one
    ''' with -10. A non-negative x starts node n only while node n-1 is used, and raises node to n.
    ''' An empty or negative x removes node n only when it is the last node; otherwise the stored x
    ''' is written back.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        ' Node 2 can start only after node 1; TextBox5 never stores a negative value into x(1, 1),
        ' so this branch is the one normally taken.
        If x(1, 1) >= 0 Then
            If TextBox9.Text <> "" And Val(TextBox9.Text) >= 0 Then
                x(1, 2) = Val(TextBox9.Text)
                ' node only grows here: a valid edit of node 2's x while node = 5 leaves node at
                ' 5.
                If node < 2 Then node = 2
            ElseIf x(1, 3) >= 0 Then
                ' Node 3 is in use, so dropping node 2 would break the chain; the old x is
                ' restored, and the echoed TextChanged stores that same value again.
                TextBox9.Text = x(1, 2)
            Else
                ' Node 2 is the last node, so it is dropped and node falls to 1. Writing "-10"
                ' raises TextChanged once more; that pass takes this same branch and writes
                ' identical text, ending the echo, and x(1, 2) becomes the unused marker only
                ' afterwards.
                node = 1
                TextBox9.Text = "-10"
                ' Node 2's z, loads and flags keep their values in the arrays; their handlers
                ' simply stop accepting edits from here on.
                x(1, 2) = -10
            End If
        Else
            ' Node 1 is unused, so any typing is replaced by the marker text and x(1, 2) is left
            ' exactly as it was.
            TextBox9.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 2's z follows x(1, 2): while node 2 is unused any edit is replaced by the stored x(2,
    ''' 2), and once it is used any value is taken, with an empty box stored as 0.
    ''' </summary>
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        If x(1, 2) >= 0 Then
            x(2, 2) = Val(TextBox8.Text)
        Else
            TextBox8.Text = x(2, 2)
        End If
    End Sub

    ''' <summary>
    ''' force(3) here and force(4) in TextBox6 are node 2's loads, numbered 2n-1 and 2n for n = 2;
    ''' both accept input only while x(1, 2) &gt;= 0.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        If x(1, 2) >= 0 Then
            force(3) = Val(TextBox7.Text)
        Else
            TextBox7.Text = force(3)
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        If x(1, 2) >= 0 Then
            force(4) = Val(TextBox6.Text)
        Else
            TextBox6.Text = force(4)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox4 feeds mfixed(3), the first flag of node 2, crossed as with node 1.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If x(1, 2) >= 0 Then
            If CheckBox4.Checked Then
                mfixed(3) = 1
            Else
                mfixed(3) = 0
            End If
        Else
            ' Flipping the box of an unused node sets it back to match the stored flag; that
            ' assignment raises CheckedChanged once more, the second pass assigns the same value,
            ' and nothing further is raised.
            CheckBox4.Checked = (mfixed(3) = 1)
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If x(1, 2) >= 0 Then
            If CheckBox3.Checked Then
                mfixed(4) = 1
            Else
                mfixed(4) = 0
            End If
        Else
            CheckBox3.Checked = (mfixed(4) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 3, with node 2's rules one step on: it starts only while x(1, 2) &gt;= 0 and can
    ''' be cleared only while x(1, 4) is negative. Example: nodes 1 to 3 in use and node = 3;
    ''' clearing this box sets node to 2 and x(1, 3) to -10.
    ''' </summary>
    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        If x(1, 2) >= 0 Then
            If TextBox13.Text <> "" And Val(TextBox13.Text) >= 0 Then
                x(1, 3) = Val(TextBox13.Text)
                If node < 3 Then node = 3
            ElseIf x(1, 4) >= 0 Then
                TextBox13.Text = x(1, 3)
            Else
                node = 2
                TextBox13.Text = "-10"
                x(1, 3) = -10
            End If
        Else
            TextBox13.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 3's z, x(2, 3); like every z box it checks only that its own node is used, never the
    ''' value, so a negative z is kept.
    ''' </summary>
    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        If x(1, 3) >= 0 Then
            x(2, 3) = Val(TextBox12.Text)
        Else
            TextBox12.Text = x(2, 3)
        End If
    End Sub

    ''' <summary>
    ''' force(5) here and force(6) in TextBox10 are node 3's pair; in Button3 the matching
    ''' displacements are f(5) and f(6).
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        If x(1, 3) >= 0 Then
            force(5) = Val(TextBox11.Text)
        Else
            TextBox11.Text = force(5)
        End If
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        If x(1, 3) >= 0 Then
            force(6) = Val(TextBox10.Text)
        Else
            TextBox10.Text = force(6)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox6 sets mfixed(5), node 3's first flag, and CheckBox5 below sets mfixed(6); a checked
    ''' box stores 1, an unchecked one 0.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If x(1, 3) >= 0 Then
            If CheckBox6.Checked Then
                mfixed(5) = 1
            Else
                mfixed(5) = 0
            End If
        Else
            CheckBox6.Checked = (mfixed(5) = 1)
        End If
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged
        If x(1, 3) >= 0 Then
            If CheckBox5.Checked Then
                mfixed(6) = 1
            Else
                mfixed(6) = 0
            End If
        Else
            CheckBox5.Checked = (mfixed(6) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 4. Typing here while node 3 is unused only puts "-10" back; neither x(1, 4) nor
    ''' node changes.
    ''' </summary>
    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        If x(1, 3) >= 0 Then
            If TextBox17.Text <> "" And Val(TextBox17.Text) >= 0 Then
                x(1, 4) = Val(TextBox17.Text)
                If node < 4 Then node = 4
            ElseIf x(1, 5) >= 0 Then
                TextBox17.Text = x(1, 4)
            Else
                node = 3
                TextBox17.Text = "-10"
                x(1, 4) = -10
            End If
        Else
            TextBox17.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 4's z and the next four handlers (force(7), force(8), mfixed(7), mfixed(8)) all test
    ''' x(1, 4), so they unlock as soon as a non-negative x is stored above.
    ''' </summary>
    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        If x(1, 4) >= 0 Then
            x(2, 4) = Val(TextBox16.Text)
        Else
            TextBox16.Text = x(2, 4)
        End If
    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        If x(1, 4) >= 0 Then
            force(7) = Val(TextBox15.Text)
        Else
            TextBox15.Text = force(7)
        End If
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        If x(1, 4) >= 0 Then
            force(8) = Val(TextBox14.Text)
        Else
            TextBox14.Text = force(8)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox8 is node 4's first flag, mfixed(7) = 2 * 4 - 1; CheckBox7 below is mfixed(8).
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If x(1, 4) >= 0 Then
            If CheckBox8.Checked Then
                mfixed(7) = 1
            Else
                mfixed(7) = 0
            End If
        Else
            CheckBox8.Checked = (mfixed(7) = 1)
        End If
    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged
        If x(1, 4) >= 0 Then
            If CheckBox7.Checked Then
                mfixed(8) = 1
            Else
                mfixed(8) = 0
            End If
        Else
            CheckBox7.Checked = (mfixed(8) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 5. With nodes 1 to 6 in use, clearing this box is refused because x(1, 6) &gt;= 0;
    ''' the stored x is typed back and node stays 6, so node 6 must be removed first.
    ''' </summary>
    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        If x(1, 4) >= 0 Then
            If TextBox21.Text <> "" And Val(TextBox21.Text) >= 0 Then
                x(1, 5) = Val(TextBox21.Text)
                If node < 5 Then node = 5
            ElseIf x(1, 6) >= 0 Then
                TextBox21.Text = x(1, 5)
            Else
                node = 4
                TextBox21.Text = "-10"
                x(1, 5) = -10
            End If
        Else
            TextBox21.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 5; Val keeps only the leading number, so "3.5m" is stored as 3.5.
    ''' </summary>
    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        If x(1, 5) >= 0 Then
            x(2, 5) = Val(TextBox20.Text)
        Else
            TextBox20.Text = x(2, 5)
        End If
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        If x(1, 5) >= 0 Then
            force(9) = Val(TextBox19.Text)
        Else
            TextBox19.Text = force(9)
        End If
    End Sub

    ''' <summary>
    ''' force(10) is node 5's second load, read at DOF 10 alongside displacement f(10).
    ''' </summary>
    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        If x(1, 5) >= 0 Then
            force(10) = Val(TextBox18.Text)
        Else
            TextBox18.Text = force(10)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(9) here and mfixed(10) in CheckBox9 are DOFs 9 and 10, which lie inside nn = 2 * node
    ''' only once node is at least 5.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If x(1, 5) >= 0 Then
            If CheckBox10.Checked Then
                mfixed(9) = 1
            Else
                mfixed(9) = 0
            End If
        Else
            CheckBox10.Checked = (mfixed(9) = 1)
        End If
    End Sub

    Private Sub CheckBox9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If x(1, 5) >= 0 Then
            If CheckBox9.Checked Then
                mfixed(10) = 1
            Else
                mfixed(10) = 0
            End If
        Else
            CheckBox9.Checked = (mfixed(10) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 6; node is raised only when smaller, so a valid edit here with node = 9 leaves
    ''' node at 9.
    ''' </summary>
    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        If x(1, 5) >= 0 Then
            If TextBox25.Text <> "" And Val(TextBox25.Text) >= 0 Then
                x(1, 6) = Val(TextBox25.Text)
                If node < 6 Then node = 6
            ElseIf x(1, 7) >= 0 Then
                TextBox25.Text = x(1, 6)
            Else
                node = 5
                TextBox25.Text = "-10"
                x(1, 6) = -10
            End If
        Else
            TextBox25.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 6 goes to x(2, 6); while node 6 is unused the value written back is whatever x(2,
    ''' 6) already holds, not a blank.
    ''' </summary>
    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        If x(1, 6) >= 0 Then
            x(2, 6) = Val(TextBox24.Text)
        Else
            TextBox24.Text = x(2, 6)
        End If
    End Sub

    ''' <summary>
    ''' force(11) and force(12) in TextBox22 belong to node 6, since 2 * 6 - 1 = 11 and 2 * 6 = 12.
    ''' </summary>
    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        If x(1, 6) >= 0 Then
            force(11) = Val(TextBox23.Text)
        Else
            TextBox23.Text = force(11)
        End If
    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        If x(1, 6) >= 0 Then
            force(12) = Val(TextBox22.Text)
        Else
            TextBox22.Text = force(12)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox12 and CheckBox11 store node 6's flags mfixed(11) and mfixed(12) as 1 or 0.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        If x(1, 6) >= 0 Then
            If CheckBox12.Checked Then
                mfixed(11) = 1
            Else
                mfixed(11) = 0
            End If
        Else
            CheckBox12.Checked = (mfixed(11) = 1)
        End If
    End Sub

    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        If x(1, 6) >= 0 Then
            If CheckBox11.Checked Then
                mfixed(12) = 1
            Else
                mfixed(12) = 0
            End If
        Else
            CheckBox11.Checked = (mfixed(12) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 7: a value of 0 counts as used because the test is &gt;= 0, so only a negative or
    ''' empty entry can remove the node.
    ''' </summary>
    Private Sub TextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged
        If x(1, 6) >= 0 Then
            If TextBox29.Text <> "" And Val(TextBox29.Text) >= 0 Then
                x(1, 7) = Val(TextBox29.Text)
                If node < 7 Then node = 7
            ElseIf x(1, 8) >= 0 Then
                TextBox29.Text = x(1, 7)
            Else
                node = 6
                TextBox29.Text = "-10"
                x(1, 7) = -10
            End If
        Else
            TextBox29.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' After node 7 is removed its z, loads force(13), force(14) and flags stay in the arrays; this
    ''' form does not clear them, it only stops accepting edits to them.
    ''' </summary>
    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        If x(1, 7) >= 0 Then
            x(2, 7) = Val(TextBox28.Text)
        Else
            TextBox28.Text = x(2, 7)
        End If
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        If x(1, 7) >= 0 Then
            force(13) = Val(TextBox27.Text)
        Else
            TextBox27.Text = force(13)
        End If
    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        If x(1, 7) >= 0 Then
            force(14) = Val(TextBox26.Text)
        Else
            TextBox26.Text = force(14)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox14 is mfixed(13), CheckBox13 below is mfixed(14); both guards read x(1, 7).
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        If x(1, 7) >= 0 Then
            If CheckBox14.Checked Then
                mfixed(13) = 1
            Else
                mfixed(13) = 0
            End If
        Else
            CheckBox14.Checked = (mfixed(13) = 1)
        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If x(1, 7) >= 0 Then
            If CheckBox13.Checked Then
                mfixed(14) = 1
            Else
                mfixed(14) = 0
            End If
        Else
            CheckBox13.Checked = (mfixed(14) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 8; the chain test reads x(1, 7) and the removal test x(1, 9), so node 8 can be
    ''' cleared only while it is the last node.
    ''' </summary>
    Private Sub TextBox33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged
        If x(1, 7) >= 0 Then
            If TextBox33.Text <> "" And Val(TextBox33.Text) >= 0 Then
                x(1, 8) = Val(TextBox33.Text)
                If node < 8 Then node = 8
            ElseIf x(1, 9) >= 0 Then
                TextBox33.Text = x(1, 8)
            Else
                node = 7
                TextBox33.Text = "-10"
                x(1, 8) = -10
            End If
        Else
            TextBox33.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 8. Button3 prints node 8's displacement from f(15) and f(16), each divided by ee.
    ''' </summary>
    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged
        If x(1, 8) >= 0 Then
            x(2, 8) = Val(TextBox32.Text)
        Else
            TextBox32.Text = x(2, 8)
        End If
    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        If x(1, 8) >= 0 Then
            force(15) = Val(TextBox31.Text)
        Else
            TextBox31.Text = force(15)
        End If
    End Sub

    Private Sub TextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged
        If x(1, 8) >= 0 Then
            force(16) = Val(TextBox30.Text)
        Else
            TextBox30.Text = force(16)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox16 sets mfixed(15) and CheckBox15 sets mfixed(16), the pair for node 8.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        If x(1, 8) >= 0 Then
            If CheckBox16.Checked Then
                mfixed(15) = 1
            Else
                mfixed(15) = 0
            End If
        Else
            CheckBox16.Checked = (mfixed(15) = 1)
        End If
    End Sub

    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        If x(1, 8) >= 0 Then
            If CheckBox15.Checked Then
                mfixed(16) = 1
            Else
                mfixed(16) = 0
            End If
        Else
            CheckBox15.Checked = (mfixed(16) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 9. Clearing it as the last node: "" sets node = 8 and Text = "-10"; that raises
    ''' TextChanged, Val("-10") is -10, node stays 8, the text is unchanged so no third pass runs,
    ''' and x(1, 9) ends at -10.
    ''' </summary>
    Private Sub TextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.TextChanged
        If x(1, 8) >= 0 Then
            If TextBox37.Text <> "" And Val(TextBox37.Text) >= 0 Then
                x(1, 9) = Val(TextBox37.Text)
                If node < 9 Then node = 9
            ElseIf x(1, 10) >= 0 Then
                TextBox37.Text = x(1, 9)
            Else
                node = 8
                TextBox37.Text = "-10"
                x(1, 9) = -10
            End If
        Else
            TextBox37.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 9's z; a blank box stores 0 rather than keeping the old value.
    ''' </summary>
    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged
        If x(1, 9) >= 0 Then
            x(2, 9) = Val(TextBox36.Text)
        Else
            TextBox36.Text = x(2, 9)
        End If
    End Sub

    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged
        If x(1, 9) >= 0 Then
            force(17) = Val(TextBox35.Text)
        Else
            TextBox35.Text = force(17)
        End If
    End Sub

    ''' <summary>
    ''' force(17) in TextBox35 and force(18) here are node 9's loads at DOFs 17 and 18.
    ''' </summary>
    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged
        If x(1, 9) >= 0 Then
            force(18) = Val(TextBox34.Text)
        Else
            TextBox34.Text = force(18)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox18 is node 9's first flag, mfixed(17); CheckBox17 is mfixed(18).
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        If x(1, 9) >= 0 Then
            If CheckBox18.Checked Then
                mfixed(17) = 1
            Else
                mfixed(17) = 0
            End If
        Else
            CheckBox18.Checked = (mfixed(17) = 1)
        End If
    End Sub

    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        If x(1, 9) >= 0 Then
            If CheckBox17.Checked Then
                mfixed(18) = 1
            Else
                mfixed(18) = 0
            End If
        Else
            CheckBox17.Checked = (mfixed(18) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 10. A valid entry makes node = 10, so the next preview sets nn = 20.
    ''' </summary>
    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        If x(1, 9) >= 0 Then
            If TextBox41.Text <> "" And Val(TextBox41.Text) >= 0 Then
                x(1, 10) = Val(TextBox41.Text)
                If node < 10 Then node = 10
            ElseIf x(1, 11) >= 0 Then
                TextBox41.Text = x(1, 10)
            Else
                node = 9
                TextBox41.Text = "-10"
                x(1, 10) = -10
            End If
        Else
            TextBox41.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 10, guarded by x(1, 10) like the two loads and two flags after it.
    ''' </summary>
    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        If x(1, 10) >= 0 Then
            x(2, 10) = Val(TextBox40.Text)
        Else
            TextBox40.Text = x(2, 10)
        End If
    End Sub

    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged
        If x(1, 10) >= 0 Then
            force(19) = Val(TextBox39.Text)
        Else
            TextBox39.Text = force(19)
        End If
    End Sub

    ''' <summary>
    ''' force(20), the second load of node 10, matches f(20) in Button3's reaction loop.
    ''' </summary>
    Private Sub TextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38.TextChanged
        If x(1, 10) >= 0 Then
            force(20) = Val(TextBox38.Text)
        Else
            TextBox38.Text = force(20)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox20 sets mfixed(19) and CheckBox19 sets mfixed(20).
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged
        If x(1, 10) >= 0 Then
            If CheckBox20.Checked Then
                mfixed(19) = 1
            Else
                mfixed(19) = 0
            End If
        Else
            CheckBox20.Checked = (mfixed(19) = 1)
        End If
    End Sub

    Private Sub CheckBox19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        If x(1, 10) >= 0 Then
            If CheckBox19.Checked Then
                mfixed(20) = 1
            Else
                mfixed(20) = 0
            End If
        Else
            CheckBox19.Checked = (mfixed(20) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 11. Example: nodes 1 to 11 in use; typing "-1" here drops node to 10 and writes
    ''' "-10", because x(1, 12) is negative.
    ''' </summary>
    Private Sub TextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged
        If x(1, 10) >= 0 Then
            If TextBox45.Text <> "" And Val(TextBox45.Text) >= 0 Then
                x(1, 11) = Val(TextBox45.Text)
                If node < 11 Then node = 11
            ElseIf x(1, 12) >= 0 Then
                TextBox45.Text = x(1, 11)
            Else
                node = 10
                TextBox45.Text = "-10"
                x(1, 11) = -10
            End If
        Else
            TextBox45.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 11's z is x(2, 11); its loads are force(21) and force(22), its flags mfixed(21) and
    ''' mfixed(22).
    ''' </summary>
    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        If x(1, 11) >= 0 Then
            x(2, 11) = Val(TextBox44.Text)
        Else
            TextBox44.Text = x(2, 11)
        End If
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        If x(1, 11) >= 0 Then
            force(21) = Val(TextBox43.Text)
        Else
            TextBox43.Text = force(21)
        End If
    End Sub

    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        If x(1, 11) >= 0 Then
            force(22) = Val(TextBox42.Text)
        Else
            TextBox42.Text = force(22)
        End If
    End Sub

    ''' <summary>
    ''' Flags of node 11: CheckBox22 to mfixed(21), CheckBox21 to mfixed(22).
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        If x(1, 11) >= 0 Then
            If CheckBox22.Checked Then
                mfixed(21) = 1
            Else
                mfixed(21) = 0
            End If
        Else
            CheckBox22.Checked = (mfixed(21) = 1)
        End If
    End Sub

    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        If x(1, 11) >= 0 Then
            If CheckBox21.Checked Then
                mfixed(22) = 1
            Else
                mfixed(22) = 0
            End If
        Else
            CheckBox21.Checked = (mfixed(22) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 12; it starts only once node 11's x is non-negative and is removable only while
    ''' x(1, 13) is negative.
    ''' </summary>
    Private Sub TextBox49_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.TextChanged
        If x(1, 11) >= 0 Then
            If TextBox49.Text <> "" And Val(TextBox49.Text) >= 0 Then
                x(1, 12) = Val(TextBox49.Text)
                If node < 12 Then node = 12
            ElseIf x(1, 13) >= 0 Then
                TextBox49.Text = x(1, 12)
            Else
                node = 11
                TextBox49.Text = "-10"
                x(1, 12) = -10
            End If
        Else
            TextBox49.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 12 goes to x(2, 12), which Button3 copies into x1 or x2 for any element that ends
    ''' at node 12.
    ''' </summary>
    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        If x(1, 12) >= 0 Then
            x(2, 12) = Val(TextBox48.Text)
        Else
            TextBox48.Text = x(2, 12)
        End If
    End Sub

    Private Sub TextBox47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.TextChanged
        If x(1, 12) >= 0 Then
            force(23) = Val(TextBox47.Text)
        Else
            TextBox47.Text = force(23)
        End If
    End Sub

    Private Sub TextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged
        If x(1, 12) >= 0 Then
            force(24) = Val(TextBox46.Text)
        Else
            TextBox46.Text = force(24)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox24 and CheckBox23 store mfixed(23) and mfixed(24), the restraint pair for node 12.
    ''' </summary>
    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        If x(1, 12) >= 0 Then
            If CheckBox24.Checked Then
                mfixed(23) = 1
            Else
                mfixed(23) = 0
            End If
        Else
            CheckBox24.Checked = (mfixed(23) = 1)
        End If
    End Sub

    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        If x(1, 12) >= 0 Then
            If CheckBox23.Checked Then
                mfixed(24) = 1
            Else
                mfixed(24) = 0
            End If
        Else
            CheckBox23.Checked = (mfixed(24) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 13. With node = 13 and nodes 14 onward unused, clearing this box lowers node to
    ''' 12.
    ''' </summary>
    Private Sub TextBox53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.TextChanged
        If x(1, 12) >= 0 Then
            If TextBox53.Text <> "" And Val(TextBox53.Text) >= 0 Then
                x(1, 13) = Val(TextBox53.Text)
                If node < 13 Then node = 13
            ElseIf x(1, 14) >= 0 Then
                TextBox53.Text = x(1, 13)
            Else
                node = 12
                TextBox53.Text = "-10"
                x(1, 13) = -10
            End If
        Else
            TextBox53.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 13; displacements for this node come from f(25) and f(26) in Button3.
    ''' </summary>
    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged
        If x(1, 13) >= 0 Then
            x(2, 13) = Val(TextBox52.Text)
        Else
            TextBox52.Text = x(2, 13)
        End If
    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        If x(1, 13) >= 0 Then
            force(25) = Val(TextBox51.Text)
        Else
            TextBox51.Text = force(25)
        End If
    End Sub

    ''' <summary>
    ''' force(26) is node 13's second load; any number, negative included, is stored once node 13 is
    ''' used.
    ''' </summary>
    Private Sub TextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        If x(1, 13) >= 0 Then
            force(26) = Val(TextBox50.Text)
        Else
            TextBox50.Text = force(26)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox26 is mfixed(25), CheckBox25 is mfixed(26).
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        If x(1, 13) >= 0 Then
            If CheckBox26.Checked Then
                mfixed(25) = 1
            Else
                mfixed(25) = 0
            End If
        Else
            CheckBox26.Checked = (mfixed(25) = 1)
        End If
    End Sub

    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        If x(1, 13) >= 0 Then
            If CheckBox25.Checked Then
                mfixed(26) = 1
            Else
                mfixed(26) = 0
            End If
        Else
            CheckBox25.Checked = (mfixed(26) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 14: started only while x(1, 13) &gt;= 0 and removable only while x(1, 15) &lt; 0.
    ''' </summary>
    Private Sub TextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.TextChanged
        If x(1, 13) >= 0 Then
            If TextBox57.Text <> "" And Val(TextBox57.Text) >= 0 Then
                x(1, 14) = Val(TextBox57.Text)
                If node < 14 Then node = 14
            ElseIf x(1, 15) >= 0 Then
                TextBox57.Text = x(1, 14)
            Else
                node = 13
                TextBox57.Text = "-10"
                x(1, 14) = -10
            End If
        Else
            TextBox57.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 14's z. At node = 14 the preview covers nn = 28 DOFs, ending with this node's pair 27
    ''' and 28.
    ''' </summary>
    Private Sub TextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.TextChanged
        If x(1, 14) >= 0 Then
            x(2, 14) = Val(TextBox56.Text)
        Else
            TextBox56.Text = x(2, 14)
        End If
    End Sub

    Private Sub TextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.TextChanged
        If x(1, 14) >= 0 Then
            force(27) = Val(TextBox55.Text)
        Else
            TextBox55.Text = force(27)
        End If
    End Sub

    Private Sub TextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged
        If x(1, 14) >= 0 Then
            force(28) = Val(TextBox54.Text)
        Else
            TextBox54.Text = force(28)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox28 and CheckBox27 are node 14's flags mfixed(27) and mfixed(28).
    ''' </summary>
    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        If x(1, 14) >= 0 Then
            If CheckBox28.Checked Then
                mfixed(27) = 1
            Else
                mfixed(27) = 0
            End If
        Else
            CheckBox28.Checked = (mfixed(27) = 1)
        End If
    End Sub

    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        If x(1, 14) >= 0 Then
            If CheckBox27.Checked Then
                mfixed(28) = 1
            Else
                mfixed(28) = 0
            End If
        Else
            CheckBox27.Checked = (mfixed(28) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 15. Entering "4" with node = 14 stores x(1, 15) = 4 and sets node to 15; entering
    ''' "4" again later changes nothing else.
    ''' </summary>
    Private Sub TextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.TextChanged
        If x(1, 14) >= 0 Then
            If TextBox61.Text <> "" And Val(TextBox61.Text) >= 0 Then
                x(1, 15) = Val(TextBox61.Text)
                If node < 15 Then node = 15
            ElseIf x(1, 16) >= 0 Then
                TextBox61.Text = x(1, 15)
            Else
                node = 14
                TextBox61.Text = "-10"
                x(1, 15) = -10
            End If
        Else
            TextBox61.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 15, stored in x(2, 15) and guarded like the rest of this node's controls.
    ''' </summary>
    Private Sub TextBox60_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox60.TextChanged
        If x(1, 15) >= 0 Then
            x(2, 15) = Val(TextBox60.Text)
        Else
            TextBox60.Text = x(2, 15)
        End If
    End Sub

    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged
        If x(1, 15) >= 0 Then
            force(29) = Val(TextBox59.Text)
        Else
            TextBox59.Text = force(29)
        End If
    End Sub

    ''' <summary>
    ''' force(30) and force(29) in TextBox59 are node 15's loads.
    ''' </summary>
    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.TextChanged
        If x(1, 15) >= 0 Then
            force(30) = Val(TextBox58.Text)
        Else
            TextBox58.Text = force(30)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox30 is mfixed(29), CheckBox29 below is mfixed(30).
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If x(1, 15) >= 0 Then
            If CheckBox30.Checked Then
                mfixed(29) = 1
            Else
                mfixed(29) = 0
            End If
        Else
            CheckBox30.Checked = (mfixed(29) = 1)
        End If
    End Sub

    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        If x(1, 15) >= 0 Then
            If CheckBox29.Checked Then
                mfixed(30) = 1
            Else
                mfixed(30) = 0
            End If
        Else
            CheckBox29.Checked = (mfixed(30) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 16; its removal test reads x(1, 17), the node that must be empty before this one
    ''' can be cleared.
    ''' </summary>
    Private Sub TextBox65_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox65.TextChanged
        If x(1, 15) >= 0 Then
            If TextBox65.Text <> "" And Val(TextBox65.Text) >= 0 Then
                x(1, 16) = Val(TextBox65.Text)
                If node < 16 Then node = 16
            ElseIf x(1, 17) >= 0 Then
                TextBox65.Text = x(1, 16)
            Else
                node = 15
                TextBox65.Text = "-10"
                x(1, 16) = -10
            End If
        Else
            TextBox65.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 16; Button3 reads this node's displacements at f(31) and f(32).
    ''' </summary>
    Private Sub TextBox64_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64.TextChanged
        If x(1, 16) >= 0 Then
            x(2, 16) = Val(TextBox64.Text)
        Else
            TextBox64.Text = x(2, 16)
        End If
    End Sub

    Private Sub TextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.TextChanged
        If x(1, 16) >= 0 Then
            force(31) = Val(TextBox63.Text)
        Else
            TextBox63.Text = force(31)
        End If
    End Sub

    Private Sub TextBox62_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.TextChanged
        If x(1, 16) >= 0 Then
            force(32) = Val(TextBox62.Text)
        Else
            TextBox62.Text = force(32)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox32 and CheckBox31 store node 16's flags mfixed(31) and mfixed(32).
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If x(1, 16) >= 0 Then
            If CheckBox32.Checked Then
                mfixed(31) = 1
            Else
                mfixed(31) = 0
            End If
        Else
            CheckBox32.Checked = (mfixed(31) = 1)
        End If
    End Sub

    Private Sub CheckBox31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        If x(1, 16) >= 0 Then
            If CheckBox31.Checked Then
                mfixed(32) = 1
            Else
                mfixed(32) = 0
            End If
        Else
            CheckBox31.Checked = (mfixed(32) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 17. Typing here while node 16 is unused only resets the box to "-10"; x(1, 17)
    ''' keeps its value.
    ''' </summary>
    Private Sub TextBox69_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox69.TextChanged
        If x(1, 16) >= 0 Then
            If TextBox69.Text <> "" And Val(TextBox69.Text) >= 0 Then
                x(1, 17) = Val(TextBox69.Text)
                If node < 17 Then node = 17
            ElseIf x(1, 18) >= 0 Then
                TextBox69.Text = x(1, 17)
            Else
                node = 16
                TextBox69.Text = "-10"
                x(1, 17) = -10
            End If
        Else
            TextBox69.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 17's z; its loads are force(33) and force(34) in the next two handlers.
    ''' </summary>
    Private Sub TextBox68_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox68.TextChanged
        If x(1, 17) >= 0 Then
            x(2, 17) = Val(TextBox68.Text)
        Else
            TextBox68.Text = x(2, 17)
        End If
    End Sub

    Private Sub TextBox67_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67.TextChanged
        If x(1, 17) >= 0 Then
            force(33) = Val(TextBox67.Text)
        Else
            TextBox67.Text = force(33)
        End If
    End Sub

    Private Sub TextBox66_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox66.TextChanged
        If x(1, 17) >= 0 Then
            force(34) = Val(TextBox66.Text)
        Else
            TextBox66.Text = force(34)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox34 is mfixed(33), CheckBox33 is mfixed(34), both for node 17.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        If x(1, 17) >= 0 Then
            If CheckBox34.Checked Then
                mfixed(33) = 1
            Else
                mfixed(33) = 0
            End If
        Else
            CheckBox34.Checked = (mfixed(33) = 1)
        End If
    End Sub

    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        If x(1, 17) >= 0 Then
            If CheckBox33.Checked Then
                mfixed(34) = 1
            Else
                mfixed(34) = 0
            End If
        Else
            CheckBox33.Checked = (mfixed(34) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 18; a valid entry raises node to 18 and the next preview uses nn = 36.
    ''' </summary>
    Private Sub TextBox73_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox73.TextChanged
        If x(1, 17) >= 0 Then
            If TextBox73.Text <> "" And Val(TextBox73.Text) >= 0 Then
                x(1, 18) = Val(TextBox73.Text)
                If node < 18 Then node = 18
            ElseIf x(1, 19) >= 0 Then
                TextBox73.Text = x(1, 18)
            Else
                node = 17
                TextBox73.Text = "-10"
                x(1, 18) = -10
            End If
        Else
            TextBox73.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 18 is x(2, 18).
    ''' </summary>
    Private Sub TextBox72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.TextChanged
        If x(1, 18) >= 0 Then
            x(2, 18) = Val(TextBox72.Text)
        Else
            TextBox72.Text = x(2, 18)
        End If
    End Sub

    Private Sub TextBox71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71.TextChanged
        If x(1, 18) >= 0 Then
            force(35) = Val(TextBox71.Text)
        Else
            TextBox71.Text = force(35)
        End If
    End Sub

    ''' <summary>
    ''' force(36), node 18's second load, is DOF 2 * 18.
    ''' </summary>
    Private Sub TextBox70_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox70.TextChanged
        If x(1, 18) >= 0 Then
            force(36) = Val(TextBox70.Text)
        Else
            TextBox70.Text = force(36)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox36 and CheckBox35 store mfixed(35) and mfixed(36) for node 18.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        If x(1, 18) >= 0 Then
            If CheckBox36.Checked Then
                mfixed(35) = 1
            Else
                mfixed(35) = 0
            End If
        Else
            CheckBox36.Checked = (mfixed(35) = 1)
        End If
    End Sub

    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        If x(1, 18) >= 0 Then
            If CheckBox35.Checked Then
                mfixed(36) = 1
            Else
                mfixed(36) = 0
            End If
        Else
            CheckBox35.Checked = (mfixed(36) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 19, started only after node 18 and removable only while node 20 is unused.
    ''' </summary>
    Private Sub TextBox77_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox77.TextChanged
        If x(1, 18) >= 0 Then
            If TextBox77.Text <> "" And Val(TextBox77.Text) >= 0 Then
                x(1, 19) = Val(TextBox77.Text)
                If node < 19 Then node = 19
            ElseIf x(1, 20) >= 0 Then
                TextBox77.Text = x(1, 19)
            Else
                node = 18
                TextBox77.Text = "-10"
                x(1, 19) = -10
            End If
        Else
            TextBox77.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 19; an empty box stores 0 once the node is in use.
    ''' </summary>
    Private Sub TextBox76_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.TextChanged
        If x(1, 19) >= 0 Then
            x(2, 19) = Val(TextBox76.Text)
        Else
            TextBox76.Text = x(2, 19)
        End If
    End Sub

    Private Sub TextBox75_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75.TextChanged
        If x(1, 19) >= 0 Then
            force(37) = Val(TextBox75.Text)
        Else
            TextBox75.Text = force(37)
        End If
    End Sub

    Private Sub TextBox74_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox74.TextChanged
        If x(1, 19) >= 0 Then
            force(38) = Val(TextBox74.Text)
        Else
            TextBox74.Text = force(38)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox38 is node 19's first flag, mfixed(37); CheckBox37 is mfixed(38).
    ''' </summary>
    Private Sub CheckBox38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox38.CheckedChanged
        If x(1, 19) >= 0 Then
            If CheckBox38.Checked Then
                mfixed(37) = 1
            Else
                mfixed(37) = 0
            End If
        Else
            CheckBox38.Checked = (mfixed(37) = 1)
        End If
    End Sub

    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        If x(1, 19) >= 0 Then
            If CheckBox37.Checked Then
                mfixed(38) = 1
            Else
                mfixed(38) = 0
            End If
        Else
            CheckBox37.Checked = (mfixed(38) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 20. Example: nodes 1 to 20 in use; clearing node 20 sets node = 19, and node 19
    ''' can then be cleared in turn.
    ''' </summary>
    Private Sub TextBox81_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox81.TextChanged
        If x(1, 19) >= 0 Then
            If TextBox81.Text <> "" And Val(TextBox81.Text) >= 0 Then
                x(1, 20) = Val(TextBox81.Text)
                If node < 20 Then node = 20
            ElseIf x(1, 21) >= 0 Then
                TextBox81.Text = x(1, 20)
            Else
                node = 19
                TextBox81.Text = "-10"
                x(1, 20) = -10
            End If
        Else
            TextBox81.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 20; Button3 prints its displacements from f(39) and f(40).
    ''' </summary>
    Private Sub TextBox80_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox80.TextChanged
        If x(1, 20) >= 0 Then
            x(2, 20) = Val(TextBox80.Text)
        Else
            TextBox80.Text = x(2, 20)
        End If
    End Sub

    Private Sub TextBox79_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox79.TextChanged
        If x(1, 20) >= 0 Then
            force(39) = Val(TextBox79.Text)
        Else
            TextBox79.Text = force(39)
        End If
    End Sub

    Private Sub TextBox78_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox78.TextChanged
        If x(1, 20) >= 0 Then
            force(40) = Val(TextBox78.Text)
        Else
            TextBox78.Text = force(40)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox40 and CheckBox39 set mfixed(39) and mfixed(40).
    ''' </summary>
    Private Sub CheckBox40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox40.CheckedChanged
        If x(1, 20) >= 0 Then
            If CheckBox40.Checked Then
                mfixed(39) = 1
            Else
                mfixed(39) = 0
            End If
        Else
            CheckBox40.Checked = (mfixed(39) = 1)
        End If
    End Sub

    Private Sub CheckBox39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox39.CheckedChanged
        If x(1, 20) >= 0 Then
            If CheckBox39.Checked Then
                mfixed(40) = 1
            Else
                mfixed(40) = 0
            End If
        Else
            CheckBox39.Checked = (mfixed(40) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 21: chain test on x(1, 20), removal test on x(1, 22).
    ''' </summary>
    Private Sub TextBox85_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox85.TextChanged
        If x(1, 20) >= 0 Then
            If TextBox85.Text <> "" And Val(TextBox85.Text) >= 0 Then
                x(1, 21) = Val(TextBox85.Text)
                If node < 21 Then node = 21
            ElseIf x(1, 22) >= 0 Then
                TextBox85.Text = x(1, 21)
            Else
                node = 20
                TextBox85.Text = "-10"
                x(1, 21) = -10
            End If
        Else
            TextBox85.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 21's z is x(2, 21); its loads are force(41) and force(42).
    ''' </summary>
    Private Sub TextBox84_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox84.TextChanged
        If x(1, 21) >= 0 Then
            x(2, 21) = Val(TextBox84.Text)
        Else
            TextBox84.Text = x(2, 21)
        End If
    End Sub

    Private Sub TextBox83_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox83.TextChanged
        If x(1, 21) >= 0 Then
            force(41) = Val(TextBox83.Text)
        Else
            TextBox83.Text = force(41)
        End If
    End Sub

    Private Sub TextBox82_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox82.TextChanged
        If x(1, 21) >= 0 Then
            force(42) = Val(TextBox82.Text)
        Else
            TextBox82.Text = force(42)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox42 is mfixed(41), CheckBox41 is mfixed(42).
    ''' </summary>
    Private Sub CheckBox42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox42.CheckedChanged
        If x(1, 21) >= 0 Then
            If CheckBox42.Checked Then
                mfixed(41) = 1
            Else
                mfixed(41) = 0
            End If
        Else
            CheckBox42.Checked = (mfixed(41) = 1)
        End If
    End Sub

    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        If x(1, 21) >= 0 Then
            If CheckBox41.Checked Then
                mfixed(42) = 1
            Else
                mfixed(42) = 0
            End If
        Else
            CheckBox41.Checked = (mfixed(42) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 22; a valid entry makes node = 22, giving nn = 44 at the next preview.
    ''' </summary>
    Private Sub TextBox89_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox89.TextChanged
        If x(1, 21) >= 0 Then
            If TextBox89.Text <> "" And Val(TextBox89.Text) >= 0 Then
                x(1, 22) = Val(TextBox89.Text)
                If node < 22 Then node = 22
            ElseIf x(1, 23) >= 0 Then
                TextBox89.Text = x(1, 22)
            Else
                node = 21
                TextBox89.Text = "-10"
                x(1, 22) = -10
            End If
        Else
            TextBox89.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 22, accepted only while x(1, 22) &gt;= 0.
    ''' </summary>
    Private Sub TextBox88_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox88.TextChanged
        If x(1, 22) >= 0 Then
            x(2, 22) = Val(TextBox88.Text)
        Else
            TextBox88.Text = x(2, 22)
        End If
    End Sub

    Private Sub TextBox87_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox87.TextChanged
        If x(1, 22) >= 0 Then
            force(43) = Val(TextBox87.Text)
        Else
            TextBox87.Text = force(43)
        End If
    End Sub

    Private Sub TextBox86_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox86.TextChanged
        If x(1, 22) >= 0 Then
            force(44) = Val(TextBox86.Text)
        Else
            TextBox86.Text = force(44)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox44 and CheckBox43 hold node 22's flags mfixed(43) and mfixed(44).
    ''' </summary>
    Private Sub CheckBox44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox44.CheckedChanged
        If x(1, 22) >= 0 Then
            If CheckBox44.Checked Then
                mfixed(43) = 1
            Else
                mfixed(43) = 0
            End If
        Else
            CheckBox44.Checked = (mfixed(43) = 1)
        End If
    End Sub

    Private Sub CheckBox43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox43.CheckedChanged
        If x(1, 22) >= 0 Then
            If CheckBox43.Checked Then
                mfixed(44) = 1
            Else
                mfixed(44) = 0
            End If
        Else
            CheckBox43.Checked = (mfixed(44) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 23, which can start only after node 22 and be cleared only while it is the last
    ''' node.
    ''' </summary>
    Private Sub TextBox93_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox93.TextChanged
        If x(1, 22) >= 0 Then
            If TextBox93.Text <> "" And Val(TextBox93.Text) >= 0 Then
                x(1, 23) = Val(TextBox93.Text)
                If node < 23 Then node = 23
            ElseIf x(1, 24) >= 0 Then
                TextBox93.Text = x(1, 23)
            Else
                node = 22
                TextBox93.Text = "-10"
                x(1, 23) = -10
            End If
        Else
            TextBox93.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 23; its displacements are f(45) and f(46) in Button3.
    ''' </summary>
    Private Sub TextBox92_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox92.TextChanged
        If x(1, 23) >= 0 Then
            x(2, 23) = Val(TextBox92.Text)
        Else
            TextBox92.Text = x(2, 23)
        End If
    End Sub

    Private Sub TextBox91_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox91.TextChanged
        If x(1, 23) >= 0 Then
            force(45) = Val(TextBox91.Text)
        Else
            TextBox91.Text = force(45)
        End If
    End Sub

    Private Sub TextBox90_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox90.TextChanged
        If x(1, 23) >= 0 Then
            force(46) = Val(TextBox90.Text)
        Else
            TextBox90.Text = force(46)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox46 is mfixed(45), CheckBox45 is mfixed(46).
    ''' </summary>
    Private Sub CheckBox46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox46.CheckedChanged
        If x(1, 23) >= 0 Then
            If CheckBox46.Checked Then
                mfixed(45) = 1
            Else
                mfixed(45) = 0
            End If
        Else
            CheckBox46.Checked = (mfixed(45) = 1)
        End If
    End Sub

    Private Sub CheckBox45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox45.CheckedChanged
        If x(1, 23) >= 0 Then
            If CheckBox45.Checked Then
                mfixed(46) = 1
            Else
                mfixed(46) = 0
            End If
        Else
            CheckBox45.Checked = (mfixed(46) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 24; its removal test reads x(1, 25).
    ''' </summary>
    Private Sub TextBox97_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox97.TextChanged
        If x(1, 23) >= 0 Then
            If TextBox97.Text <> "" And Val(TextBox97.Text) >= 0 Then
                x(1, 24) = Val(TextBox97.Text)
                If node < 24 Then node = 24
            ElseIf x(1, 25) >= 0 Then
                TextBox97.Text = x(1, 24)
            Else
                node = 23
                TextBox97.Text = "-10"
                x(1, 24) = -10
            End If
        Else
            TextBox97.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 24's z; force(47) and force(48) below are its loads.
    ''' </summary>
    Private Sub TextBox96_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox96.TextChanged
        If x(1, 24) >= 0 Then
            x(2, 24) = Val(TextBox96.Text)
        Else
            TextBox96.Text = x(2, 24)
        End If
    End Sub

    Private Sub TextBox95_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox95.TextChanged
        If x(1, 24) >= 0 Then
            force(47) = Val(TextBox95.Text)
        Else
            TextBox95.Text = force(47)
        End If
    End Sub

    Private Sub TextBox94_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox94.TextChanged
        If x(1, 24) >= 0 Then
            force(48) = Val(TextBox94.Text)
        Else
            TextBox94.Text = force(48)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox48 and CheckBox47 store mfixed(47) and mfixed(48), node 24's pair.
    ''' </summary>
    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox48.CheckedChanged
        If x(1, 24) >= 0 Then
            If CheckBox48.Checked Then
                mfixed(47) = 1
            Else
                mfixed(47) = 0
            End If
        Else
            CheckBox48.Checked = (mfixed(47) = 1)
        End If
    End Sub

    Private Sub CheckBox47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox47.CheckedChanged
        If x(1, 24) >= 0 Then
            If CheckBox47.Checked Then
                mfixed(48) = 1
            Else
                mfixed(48) = 0
            End If
        Else
            CheckBox47.Checked = (mfixed(48) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 25. Example: with node = 26, clearing this box is refused while x(1, 26) &gt;= 0,
    ''' and the stored x reappears.
    ''' </summary>
    Private Sub TextBox101_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox101.TextChanged
        If x(1, 24) >= 0 Then
            If TextBox101.Text <> "" And Val(TextBox101.Text) >= 0 Then
                x(1, 25) = Val(TextBox101.Text)
                If node < 25 Then node = 25
            ElseIf x(1, 26) >= 0 Then
                TextBox101.Text = x(1, 25)
            Else
                node = 24
                TextBox101.Text = "-10"
                x(1, 25) = -10
            End If
        Else
            TextBox101.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 25, stored in x(2, 25).
    ''' </summary>
    Private Sub TextBox100_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox100.TextChanged
        If x(1, 25) >= 0 Then
            x(2, 25) = Val(TextBox100.Text)
        Else
            TextBox100.Text = x(2, 25)
        End If
    End Sub

    Private Sub TextBox99_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox99.TextChanged
        If x(1, 25) >= 0 Then
            force(49) = Val(TextBox99.Text)
        Else
            TextBox99.Text = force(49)
        End If
    End Sub

    Private Sub TextBox98_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox98.TextChanged
        If x(1, 25) >= 0 Then
            force(50) = Val(TextBox98.Text)
        Else
            TextBox98.Text = force(50)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox50 is mfixed(49), CheckBox49 is mfixed(50).
    ''' </summary>
    Private Sub CheckBox50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox50.CheckedChanged
        If x(1, 25) >= 0 Then
            If CheckBox50.Checked Then
                mfixed(49) = 1
            Else
                mfixed(49) = 0
            End If
        Else
            CheckBox50.Checked = (mfixed(49) = 1)
        End If
    End Sub

    Private Sub CheckBox49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox49.CheckedChanged
        If x(1, 25) >= 0 Then
            If CheckBox49.Checked Then
                mfixed(50) = 1
            Else
                mfixed(50) = 0
            End If
        Else
            CheckBox49.Checked = (mfixed(50) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 26; it is removable only while x(1, 27) is negative.
    ''' </summary>
    Private Sub TextBox105_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox105.TextChanged
        If x(1, 25) >= 0 Then
            If TextBox105.Text <> "" And Val(TextBox105.Text) >= 0 Then
                x(1, 26) = Val(TextBox105.Text)
                If node < 26 Then node = 26
            ElseIf x(1, 27) >= 0 Then
                TextBox105.Text = x(1, 26)
            Else
                node = 25
                TextBox105.Text = "-10"
                x(1, 26) = -10
            End If
        Else
            TextBox105.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 26; Button3 reads its displacements at f(51) and f(52).
    ''' </summary>
    Private Sub TextBox104_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox104.TextChanged
        If x(1, 26) >= 0 Then
            x(2, 26) = Val(TextBox104.Text)
        Else
            TextBox104.Text = x(2, 26)
        End If
    End Sub

    Private Sub TextBox103_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox103.TextChanged
        If x(1, 26) >= 0 Then
            force(51) = Val(TextBox103.Text)
        Else
            TextBox103.Text = force(51)
        End If
    End Sub

    Private Sub TextBox102_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox102.TextChanged
        If x(1, 26) >= 0 Then
            force(52) = Val(TextBox102.Text)
        Else
            TextBox102.Text = force(52)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox52 and CheckBox51 set node 26's flags mfixed(51) and mfixed(52).
    ''' </summary>
    Private Sub CheckBox52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox52.CheckedChanged
        If x(1, 26) >= 0 Then
            If CheckBox52.Checked Then
                mfixed(51) = 1
            Else
                mfixed(51) = 0
            End If
        Else
            CheckBox52.Checked = (mfixed(51) = 1)
        End If
    End Sub

    Private Sub CheckBox51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox51.CheckedChanged
        If x(1, 26) >= 0 Then
            If CheckBox51.Checked Then
                mfixed(52) = 1
            Else
                mfixed(52) = 0
            End If
        Else
            CheckBox51.Checked = (mfixed(52) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 27; its removal test reads x(1, 28), the highest node this form edits.
    ''' </summary>
    Private Sub TextBox109_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox109.TextChanged
        If x(1, 26) >= 0 Then
            If TextBox109.Text <> "" And Val(TextBox109.Text) >= 0 Then
                x(1, 27) = Val(TextBox109.Text)
                If node < 27 Then node = 27
            ElseIf x(1, 28) >= 0 Then
                TextBox109.Text = x(1, 27)
            Else
                node = 26
                TextBox109.Text = "-10"
                x(1, 27) = -10
            End If
        Else
            TextBox109.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 27's z; its loads are force(53) and force(54).
    ''' </summary>
    Private Sub TextBox108_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox108.TextChanged
        If x(1, 27) >= 0 Then
            x(2, 27) = Val(TextBox108.Text)
        Else
            TextBox108.Text = x(2, 27)
        End If
    End Sub

    Private Sub TextBox107_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox107.TextChanged
        If x(1, 27) >= 0 Then
            force(53) = Val(TextBox107.Text)
        Else
            TextBox107.Text = force(53)
        End If
    End Sub

    Private Sub TextBox106_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox106.TextChanged
        If x(1, 27) >= 0 Then
            force(54) = Val(TextBox106.Text)
        Else
            TextBox106.Text = force(54)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox54 is mfixed(53), CheckBox53 is mfixed(54).
    ''' </summary>
    Private Sub CheckBox54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox54.CheckedChanged
        If x(1, 27) >= 0 Then
            If CheckBox54.Checked Then
                mfixed(53) = 1
            Else
                mfixed(53) = 0
            End If
        Else
            CheckBox54.Checked = (mfixed(53) = 1)
        End If
    End Sub

    Private Sub CheckBox53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox53.CheckedChanged
        If x(1, 27) >= 0 Then
            If CheckBox53.Checked Then
                mfixed(54) = 1
            Else
                mfixed(54) = 0
            End If
        Else
            CheckBox53.Checked = (mfixed(54) = 1)
        End If
    End Sub

    ''' <summary>
    ''' x of node 28, the last node this form has; there is no next-node test, so an empty or
    ''' negative entry always removes node 28, setting node = 27 and x(1, 28) = -10.
    ''' </summary>
    Private Sub TextBox113_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox113.TextChanged
        If x(1, 27) >= 0 Then
            If TextBox113.Text <> "" And Val(TextBox113.Text) >= 0 Then
                x(1, 28) = Val(TextBox113.Text)
                If node < 28 Then node = 28
            Else
                ' Writing "-10" re-enters this handler, which takes this branch again with
                ' identical text, so the echo ends after one pass.
                node = 27
                TextBox113.Text = "-10"
                x(1, 28) = -10
            End If
        Else
            TextBox113.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' z of node 28. With all 28 nodes in use the preview sets nn = 56, ending with this node's
    ''' DOFs 55 and 56.
    ''' </summary>
    Private Sub TextBox112_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox112.TextChanged
        If x(1, 28) >= 0 Then
            x(2, 28) = Val(TextBox112.Text)
        Else
            TextBox112.Text = x(2, 28)
        End If
    End Sub

    Private Sub TextBox111_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox111.TextChanged
        If x(1, 28) >= 0 Then
            force(55) = Val(TextBox111.Text)
        Else
            TextBox111.Text = force(55)
        End If
    End Sub

    ''' <summary>
    ''' force(56) is the highest load index this form writes.
    ''' </summary>
    Private Sub TextBox110_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox110.TextChanged
        If x(1, 28) >= 0 Then
            force(56) = Val(TextBox110.Text)
        Else
            TextBox110.Text = force(56)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox56 is mfixed(55), CheckBox55 is mfixed(56), the last restraint pair.
    ''' </summary>
    Private Sub CheckBox56_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox56.CheckedChanged
        If x(1, 28) >= 0 Then
            If CheckBox56.Checked Then
                mfixed(55) = 1
            Else
                mfixed(55) = 0
            End If
        Else
            CheckBox56.Checked = (mfixed(55) = 1)
        End If
    End Sub

    Private Sub CheckBox55_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox55.CheckedChanged
        If x(1, 28) >= 0 Then
            If CheckBox55.Checked Then
                mfixed(56) = 1
            Else
                mfixed(56) = 0
            End If
        Else
            CheckBox55.Checked = (mfixed(56) = 1)
        End If
    End Sub

    ''' <summary>
    ''' Element data: Form3_Load places Form3 beside this form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Show is modeless, so this form stays usable while Form3 is open, and node edits go on
        ' reaching the same shared arrays.
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Preview: a new Form2 draws the nodes, elements and supports, and its Load counts the
    ''' restraints over the nn DOFs of the current nodes.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Button3 sets this flag False before opening Form2, so it is what tells the two uses of
        ' Form2 apart.
        Dpreview = True
        ' Two DOFs per node: node = 4 gives nn = 8, covering force and mfixed indices 1 to 8.
        nn = 2 * node
        ' Close disposes the default instance, so the Show below builds a fresh Form2 whose Load
        ' runs again with the current nn.
        Form2.Close()
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Analysis: solveit leaves ee times the displacements in f, so f / ee is printed and drawn,
    ''' while tendon and fr take f as it is (the bar stiffness in s and sr lacks the factor ee).
    ''' An element without its end node or an unstable structure (ind(1) = 0) ends the analysis at
    ''' solveit's message.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim i, j As Integer
        ' x1 and x2 hold one element's end coordinates and d1 and d2 its end displacements, each
        ' in slots 1 (from row 1 of x, or DOF 2k-1) and 2 (row 2, or DOF 2k); slot 0 is not used.
        Dim x1(2), x2(2), d1(2), d2(2) As Double
        Dpreview = False
        ' Close disposes any open Form2, so the TextBox1 calls below reach a new default instance
        ' that stays hidden until the Show at the end.
        Form2.Close()
        solveit()
        ' On this exit Form2 is never shown and none of the three sections is written.
        If ind(1) = 0 Then Exit Sub
        ' Character offset where the displacement section starts, read before its heading is
        ' appended; tposstress and tposforce mark the next two sections the same way.
        tposdisp = Form2.TextBox1.TextLength
        Form2.TextBox1.AppendText("Displacements (x, z):")
        ' Only nodes 1 to node are listed; node 3's line reads f(5) and f(6).
        For i = 1 To node
            ' Example: with ee = 200000 and f(3) = 50, node 2's x value passed to ccsng is 50 /
            ' 200000 = 0.00025.
            Form2.TextBox1.AppendText(vbCrLf + " Node# " & i & ": " & ccsng(f(2 * i - 1) / ee) & ", " & ccsng(f(2 * i) / ee))
        Next i
        Form2.TextBox1.AppendText(vbCrLf + vbCrLf)
        tposstress = Form2.TextBox1.TextLength
        Form2.TextBox1.AppendText("Axial forces [Stresses]:")
        ' Each element's inputs come from its two end nodes nbar(1, i) and nbar(2, i); this loop
        ' writes no text itself, only the heading above.
        For i = 1 To nel
            ' Example: nbar(1, i) = 2 and nbar(2, i) = 5 gives x1 from x(1, 2), x(2, 2) and x2
            ' from x(1, 5), x(2, 5).
            x1(1) = x(1, nbar(1, i))
            x1(2) = x(2, nbar(1, i))
            x2(1) = x(1, nbar(2, i))
            x2(2) = x(2, nbar(2, i))
            ' Node k's DOFs are 2k-1 and 2k, so that element takes d1 = f(3), f(4) and d2 = f(9),
            ' f(10), undivided by ee.
            d1(1) = f(2 * nbar(1, i) - 1)
            d1(2) = f(2 * nbar(1, i))
            d2(1) = f(2 * nbar(2, i) - 1)
            d2(2) = f(2 * nbar(2, i))
            tendon(x1, x2, Re(i), Area(i), SecI(i), d1, d2, i, Tension(i), Stress(i), buckle(i))
        Next i
        ' fr = sr times f over nn DOFs. nn is not assigned in this method; this form sets it only
        ' in Button2.
        For i = 1 To nn
            ' fr is a shared array and would otherwise add onto an earlier run. Example with nn =
            ' 2: fr(1) = sr(1, 1) * f(1) + sr(1, 2) * f(2).
            fr(i) = 0
            For j = 1 To nn
                fr(i) = fr(i) + sr(i, j) * f(j)
            Next j
        Next i
        Form2.TextBox1.AppendText(vbCrLf + vbCrLf)
        tposforce = Form2.TextBox1.TextLength
        Form2.TextBox1.AppendText("Applied (reaction) forces (x, z):")
        ' Only nodes 1 to node are printed, even though the loop above fills fr up to nn.
        For i = 1 To node
            Form2.TextBox1.AppendText(vbCrLf + " Node# " & i & ": " & ccsng(fr(2 * i - 1)) & ", " & ccsng(fr(2 * i)))
        Next i
        ' Form2 appears only after all three sections have been written.
        Form2.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Runs the same reset as Form1_Load; nothing in this handler rewrites the text boxes or
        ' checkboxes afterwards.
        zapvariables()
    End Sub

End Class
