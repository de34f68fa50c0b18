' Keeps the shared element arrays in step with the grid of text boxes for elements 6 to 16, each
' row holding nbar(1, i), nbar(2, i), Re(i), Area(i) and SecI(i). A row is live only while nbar(1,
' i) is positive; otherwise its boxes are written back from the arrays, so edits to an inactive
' row do not stick. The box for nbar(1, i + 1) is what adds or removes element i + 1 and keeps the
' count nel, shown in TextBox256, in step. Elements can only be added after the last live one and
' removed from the end, so the live elements stay contiguous.
Imports System.Drawing.Bitmap
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic
Imports System.Math
Imports System.Drawing.Printing
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Val reads the leading number and ignores the rest, so "12.5 mm" stores 12.5 and an empty box
    ''' stores 0.
    ''' </summary>
    Private Sub TextBox27_TextChanged(sender As Object, e As EventArgs) Handles TextBox27.TextChanged
        If nbar(1, 6) > 0 Then
            Area(6) = Val(TextBox27.Text)
        Else
            ' Element 6 is inactive, so the box is overwritten with the stored area. The new text
            ' raises TextChanged again, and that pass takes this same branch.
            TextBox27.Text = CStr(Area(6))
        End If
    End Sub

    ''' <summary>
    ''' Like the area box, this writes SecI(6) only while element 6 is live and otherwise restores
    ''' the stored value.
    ''' </summary>
    Private Sub TextBox26_TextChanged(sender As Object, e As EventArgs) Handles TextBox26.TextChanged
        If nbar(1, 6) > 0 Then
            SecI(6) = Val(TextBox26.Text)
        Else
            TextBox26.Text = CStr(SecI(6))
        End If
    End Sub

    ''' <summary>
    ''' Controls whether element 7 exists. A positive entry creates or renumbers it. A zero,
    ''' negative or non-numeric entry removes it, but only when it is the last element. The box is
    ''' enabled only when element 6 is live.
    ''' </summary>
    Private Sub TextBox35_TextChanged(sender As Object, e As EventArgs) Handles TextBox35.TextChanged
        If nbar(1, 6) > 0 Then
            If Val(TextBox35.Text) > 0 Then
                ' The stored value is what the node-1 boxes of element 7's row test before
                ' accepting any edit.
                nbar(1, 7) = Val(TextBox35.Text)
                nodewarning(nbar(1, 7), TextBox35, "1")
                ' nel only grows here. Renumbering element 7 while nel is 12 leaves nel at 12.
                If nel < 7 Then
                    nel = 7
                End If
                TextBox256.Text = CStr(nel)
            Else
                ' Element 8 is still live, so element 7 cannot be removed. The box reverts to its
                ' stored node, and that text re-enters this handler through the positive branch.
                If nbar(1, 8) > 0 Then
                    TextBox35.Text = CStr(nbar(1, 7))
                Else
                    ' Tail removal, for example with nel 7 and nbar(1, 8) at -1: typing 0 sets nel
                    ' to 6 and the box and nbar(1, 7) to -1. Element 7's other boxes then reject
                    ' edits.
                    nel = 6
                    TextBox35.Text = "-1"
                    TextBox256.Text = CStr(nel)
                    nbar(1, 7) = -1
                End If
            End If
        Else
            ' Element 6 is not live, so element 7 cannot start. The box is pinned to -1 whatever
            ' is typed.
            TextBox35.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Sets element 7's second node. Any value Val yields is stored, including 0 or negative.
    ''' nodewarning gets "0" here, while the first-node handlers pass "1".
    ''' </summary>
    Private Sub TextBox34_TextChanged(sender As Object, e As EventArgs) Handles TextBox34.TextChanged
        If nbar(1, 7) > 0 Then
            nbar(2, 7) = Val(TextBox34.Text)
            nodewarning(nbar(2, 7), TextBox34, "0")
        Else
            ' Without element 7 the box is restored from nbar(2, 7), so it keeps showing the old
            ' node.
            TextBox34.Text = CStr(nbar(2, 7))
        End If
    End Sub

    ''' <summary>
    ''' Re(7) follows the same gate as the other element 7 properties.
    ''' </summary>
    Private Sub TextBox33_TextChanged(sender As Object, e As EventArgs) Handles TextBox33.TextChanged
        If nbar(1, 7) > 0 Then
            Re(7) = Val(TextBox33.Text)
        Else
            TextBox33.Text = CStr(Re(7))
        End If
    End Sub

    ''' <summary>
    ''' Area(7) is written only while element 7 is live.
    ''' </summary>
    Private Sub TextBox32_TextChanged(sender As Object, e As EventArgs) Handles TextBox32.TextChanged
        If nbar(1, 7) > 0 Then
            Area(7) = Val(TextBox32.Text)
        Else
            TextBox32.Text = CStr(Area(7))
        End If
    End Sub

    ''' <summary>
    ''' SecI(7) is written only while element 7 is live.
    ''' </summary>
    Private Sub TextBox31_TextChanged(sender As Object, e As EventArgs) Handles TextBox31.TextChanged
        If nbar(1, 7) > 0 Then
            SecI(7) = Val(TextBox31.Text)
        Else
            TextBox31.Text = CStr(SecI(7))
        End If
    End Sub

    ''' <summary>
    ''' Repeats the element 7 logic one step on. Element 8 needs element 7 live, and it can be
    ''' removed only while nbar(1, 9) is not positive.
    ''' </summary>
    Private Sub TextBox40_TextChanged(sender As Object, e As EventArgs) Handles TextBox40.TextChanged
        If nbar(1, 7) > 0 Then
            If Val(TextBox40.Text) > 0 Then
                nbar(1, 8) = Val(TextBox40.Text)
                nodewarning(nbar(1, 8), TextBox40, "1")
                If nel < 8 Then
                    nel = 8
                End If
                TextBox256.Text = CStr(nel)
            Else
                ' Removing element 8 while element 9 exists would leave a gap, so the entry is
                ' undone.
                If nbar(1, 9) > 0 Then
                    TextBox40.Text = CStr(nbar(1, 8))
                Else
                    ' nel drops to 7 because element 8 was the last live element.
                    nel = 7
                    TextBox40.Text = "-1"
                    TextBox256.Text = CStr(nel)
                    nbar(1, 8) = -1
                End If
            End If
        Else
            TextBox40.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of element 8, gated by nbar(1, 8) like the rest of the row.
    ''' </summary>
    Private Sub TextBox39_TextChanged(sender As Object, e As EventArgs) Handles TextBox39.TextChanged
        If nbar(1, 8) > 0 Then
            nbar(2, 8) = Val(TextBox39.Text)
            nodewarning(nbar(2, 8), TextBox39, "0")
        Else
            TextBox39.Text = CStr(nbar(2, 8))
        End If
    End Sub

    ''' <summary>
    ''' Re(8) is stored only for a live element 8.
    ''' </summary>
    Private Sub TextBox38_TextChanged(sender As Object, e As EventArgs) Handles TextBox38.TextChanged
        If nbar(1, 8) > 0 Then
            Re(8) = Val(TextBox38.Text)
        Else
            TextBox38.Text = CStr(Re(8))
        End If
    End Sub

    ''' <summary>
    ''' Area(8) is written or restored on the same rule.
    ''' </summary>
    Private Sub TextBox37_TextChanged(sender As Object, e As EventArgs) Handles TextBox37.TextChanged
        If nbar(1, 8) > 0 Then
            Area(8) = Val(TextBox37.Text)
        Else
            TextBox37.Text = CStr(Area(8))
        End If
    End Sub

    ''' <summary>
    ''' SecI(8) is written or restored on the same rule.
    ''' </summary>
    Private Sub TextBox36_TextChanged(sender As Object, e As EventArgs) Handles TextBox36.TextChanged
        If nbar(1, 8) > 0 Then
            SecI(8) = Val(TextBox36.Text)
        Else
            TextBox36.Text = CStr(SecI(8))
        End If
    End Sub

    ''' <summary>
    ''' Adds, renumbers or removes element 9, with element 8 as the gate and element 10 as the
    ''' blocker.
    ''' </summary>
    Private Sub TextBox45_TextChanged(sender As Object, e As EventArgs) Handles TextBox45.TextChanged
        If nbar(1, 8) > 0 Then
            If Val(TextBox45.Text) > 0 Then
                nbar(1, 9) = Val(TextBox45.Text)
                nodewarning(nbar(1, 9), TextBox45, "1")
                If nel < 9 Then
                    nel = 9
                End If
                TextBox256.Text = CStr(nel)
            Else
                If nbar(1, 10) > 0 Then
                    TextBox45.Text = CStr(nbar(1, 9))
                Else
                    ' Example: with nel 9, clearing this box gives nel 8, and TextBox256 shows 8.
                    nel = 8
                    TextBox45.Text = "-1"
                    TextBox256.Text = CStr(nel)
                    nbar(1, 9) = -1
                End If
            End If
        Else
            TextBox45.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of element 9, accepted only when nbar(1, 9) is positive.
    ''' </summary>
    Private Sub TextBox44_TextChanged(sender As Object, e As EventArgs) Handles TextBox44.TextChanged
        If nbar(1, 9) > 0 Then
            nbar(2, 9) = Val(TextBox44.Text)
            nodewarning(nbar(2, 9), TextBox44, "0")
        Else
            TextBox44.Text = CStr(nbar(2, 9))
        End If
    End Sub

    ''' <summary>
    ''' Re(9) is stored only for a live element 9.
    ''' </summary>
    Private Sub TextBox43_TextChanged(sender As Object, e As EventArgs) Handles TextBox43.TextChanged
        If nbar(1, 9) > 0 Then
            Re(9) = Val(TextBox43.Text)
        Else
            TextBox43.Text = CStr(Re(9))
        End If
    End Sub

    ''' <summary>
    ''' Area(9) is stored only for a live element 9.
    ''' </summary>
    Private Sub TextBox42_TextChanged(sender As Object, e As EventArgs) Handles TextBox42.TextChanged
        If nbar(1, 9) > 0 Then
            Area(9) = Val(TextBox42.Text)
        Else
            TextBox42.Text = CStr(Area(9))
        End If
    End Sub

    ''' <summary>
    ''' SecI(9) is stored only for a live element 9.
    ''' </summary>
    Private Sub TextBox41_TextChanged(sender As Object, e As EventArgs) Handles TextBox41.TextChanged
        If nbar(1, 9) > 0 Then
            SecI(9) = Val(TextBox41.Text)
        Else
            TextBox41.Text = CStr(SecI(9))
        End If
    End Sub

    ''' <summary>
    ''' Adds, renumbers or removes element 10, gated by element 9 and blocked by a live element 11.
    ''' </summary>
    Private Sub TextBox50_TextChanged(sender As Object, e As EventArgs) Handles TextBox50.TextChanged
        If nbar(1, 9) > 0 Then
            If Val(TextBox50.Text) > 0 Then
                nbar(1, 10) = Val(TextBox50.Text)
                nodewarning(nbar(1, 10), TextBox50, "1")
                ' Typing a node for element 10 when nel is already 15 does not lower nel.
                If nel < 10 Then
                    nel = 10
                End If
                TextBox256.Text = CStr(nel)
            Else
                If nbar(1, 11) > 0 Then
                    TextBox50.Text = CStr(nbar(1, 10))
                Else
                    ' Only the tail element can fall out of nel, so nel becomes 9 here.
                    nel = 9
                    TextBox50.Text = "-1"
                    TextBox256.Text = CStr(nel)
                    nbar(1, 10) = -1
                End If
            End If
        Else
            TextBox50.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of element 10, written only while the element is live.
    ''' </summary>
    Private Sub TextBox49_TextChanged(sender As Object, e As EventArgs) Handles TextBox49.TextChanged
        If nbar(1, 10) > 0 Then
            nbar(2, 10) = Val(TextBox49.Text)
            nodewarning(nbar(2, 10), TextBox49, "0")
        Else
            TextBox49.Text = CStr(nbar(2, 10))
        End If
    End Sub

    ''' <summary>
    ''' Re(10) is stored only for a live element 10.
    ''' </summary>
    Private Sub TextBox48_TextChanged(sender As Object, e As EventArgs) Handles TextBox48.TextChanged
        If nbar(1, 10) > 0 Then
            Re(10) = Val(TextBox48.Text)
        Else
            ' Unlike CStr in the other handlers, Str puts a leading space before non-negative
            ' numbers. Val skips the space when the text is read back.
            TextBox48.Text = Str(Re(10))
        End If
    End Sub

    ''' <summary>
    ''' Area(10) is written or restored under the element 10 gate.
    ''' </summary>
    Private Sub TextBox47_TextChanged(sender As Object, e As EventArgs) Handles TextBox47.TextChanged
        If nbar(1, 10) > 0 Then
            Area(10) = Val(TextBox47.Text)
        Else
            TextBox47.Text = CStr(Area(10))
        End If
    End Sub

    ''' <summary>
    ''' SecI(10) is written or restored under the element 10 gate.
    ''' </summary>
    Private Sub TextBox46_TextChanged(sender As Object, e As EventArgs) Handles TextBox46.TextChanged
        If nbar(1, 10) > 0 Then
            SecI(10) = Val(TextBox46.Text)
        Else
            TextBox46.Text = CStr(SecI(10))
        End If
    End Sub

    ''' <summary>
    ''' Adds, renumbers or removes element 11, gated by element 10 and blocked by a live element 12.
    ''' </summary>
    Private Sub TextBox55_TextChanged(sender As Object, e As EventArgs) Handles TextBox55.TextChanged
        If nbar(1, 10) > 0 Then
            If Val(TextBox55.Text) > 0 Then
                nbar(1, 11) = Val(TextBox55.Text)
                nodewarning(nbar(1, 11), TextBox55, "1")
                If nel < 11 Then
                    nel = 11
                End If
                TextBox256.Text = CStr(nel)
            Else
                If nbar(1, 12) > 0 Then
                    TextBox55.Text = CStr(nbar(1, 11))
                Else
                    ' Clearing the last element, 11, brings nel back to 10.
                    nel = 10
                    TextBox55.Text = "-1"
                    TextBox256.Text = CStr(nel)
                    nbar(1, 11) = -1
                End If
            End If
        Else
            TextBox55.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of element 11, stored only while nbar(1, 11) is positive.
    ''' </summary>
    Private Sub TextBox54_TextChanged(sender As Object, e As EventArgs) Handles TextBox54.TextChanged
        If nbar(1, 11) > 0 Then
            nbar(2, 11) = Val(TextBox54.Text)
            nodewarning(nbar(2, 11), TextBox54, "0")
        Else
            TextBox54.Text = CStr(nbar(2, 11))
        End If
    End Sub

    ''' <summary>
    ''' Re(11) follows the element 11 gate.
    ''' </summary>
    Private Sub TextBox53_TextChanged(sender As Object, e As EventArgs) Handles TextBox53.TextChanged
        If nbar(1, 11) > 0 Then
            Re(11) = Val(TextBox53.Text)
        Else
            TextBox53.Text = CStr(Re(11))
        End If
    End Sub

    ''' <summary>
    ''' Area(11) follows the element 11 gate.
    ''' </summary>
    Private Sub TextBox52_TextChanged(sender As Object, e As EventArgs) Handles TextBox52.TextChanged
        If nbar(1, 11) > 0 Then
            Area(11) = Val(TextBox52.Text)
        Else
            TextBox52.Text = CStr(Area(11))
        End If
    End Sub

    ''' <summary>
    ''' SecI(11) follows the element 11 gate.
    ''' </summary>
    Private Sub TextBox51_TextChanged(sender As Object, e As EventArgs) Handles TextBox51.TextChanged
        If nbar(1, 11) > 0 Then
            SecI(11) = Val(TextBox51.Text)
        Else
            TextBox51.Text = CStr(SecI(11))
        End If
    End Sub

    ''' <summary>
    ''' Adds, renumbers or removes element 12, gated by element 11 and blocked by a live element 13.
    ''' </summary>
    Private Sub TextBox60_TextChanged(sender As Object, e As EventArgs) Handles TextBox60.TextChanged
        If nbar(1, 11) > 0 Then
            If Val(TextBox60.Text) > 0 Then
                nbar(1, 12) = Val(TextBox60.Text)
                nodewarning(nbar(1, 12), TextBox60, "1")
                If nel < 12 Then
                    nel = 12
                End If
                TextBox256.Text = CStr(nel)
            Else
                If nbar(1, 13) > 0 Then
                    TextBox60.Text = CStr(nbar(1, 12))
                Else
                    ' Removing tail element 12 sets nel to 11.
                    nel = 11
                    TextBox60.Text = "-1"
                    TextBox256.Text = CStr(nel)
                    nbar(1, 12) = -1
                End If
            End If
        Else
            TextBox60.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of element 12, with the usual gate and restore.
    ''' </summary>
    Private Sub TextBox59_TextChanged(sender As Object, e As EventArgs) Handles TextBox59.TextChanged
        If nbar(1, 12) > 0 Then
            nbar(2, 12) = Val(TextBox59.Text)
            nodewarning(nbar(2, 12), TextBox59, "0")
        Else
            TextBox59.Text = CStr(nbar(2, 12))
        End If
    End Sub

    ''' <summary>
    ''' Re(12) is written only while element 12 is live.
    ''' </summary>
    Private Sub TextBox58_TextChanged(sender As Object, e As EventArgs) Handles TextBox58.TextChanged
        If nbar(1, 12) > 0 Then
            Re(12) = Val(TextBox58.Text)
        Else
            TextBox58.Text = CStr(Re(12))
        End If
    End Sub

    ''' <summary>
    ''' Area(12) is written only while element 12 is live.
    ''' </summary>
    Private Sub TextBox57_TextChanged(sender As Object, e As EventArgs) Handles TextBox57.TextChanged
        If nbar(1, 12) > 0 Then
            Area(12) = Val(TextBox57.Text)
        Else
            TextBox57.Text = CStr(Area(12))
        End If
    End Sub

    ''' <summary>
    ''' SecI(12) is written only while element 12 is live.
    ''' </summary>
    Private Sub TextBox56_TextChanged(sender As Object, e As EventArgs) Handles TextBox56.TextChanged
        If nbar(1, 12) > 0 Then
            SecI(12) = Val(TextBox56.Text)
        Else
            TextBox56.Text = CStr(SecI(12))
        End If
    End Sub

    ''' <summary>
    ''' Adds, renumbers or removes element 13, gated by element 12 and blocked by a live element 14.
    ''' </summary>
    Private Sub TextBox65_TextChanged(sender As Object, e As EventArgs) Handles TextBox65.TextChanged
        If nbar(1, 12) > 0 Then
            If Val(TextBox65.Text) > 0 Then
                nbar(1, 13) = Val(TextBox65.Text)
                nodewarning(nbar(1, 13), TextBox65, "1")
                If nel < 13 Then
                    nel = 13
                End If
                TextBox256.Text = CStr(nel)
            Else
                If nbar(1, 14) > 0 Then
                    TextBox65.Text = CStr(nbar(1, 13))
                Else
                    ' Removing tail element 13 sets nel to 12.
                    nel = 12
                    TextBox65.Text = "-1"
                    TextBox256.Text = CStr(nel)
                    nbar(1, 13) = -1
                End If
            End If
        Else
            TextBox65.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of element 13, stored only for a live element 13.
    ''' </summary>
    Private Sub TextBox64_TextChanged(sender As Object, e As EventArgs) Handles TextBox64.TextChanged
        If nbar(1, 13) > 0 Then
            nbar(2, 13) = Val(TextBox64.Text)
            nodewarning(nbar(2, 13), TextBox64, "0")
        Else
            TextBox64.Text = CStr(nbar(2, 13))
        End If
    End Sub

    ''' <summary>
    ''' Re(13) is stored only for a live element 13.
    ''' </summary>
    Private Sub TextBox63_TextChanged(sender As Object, e As EventArgs) Handles TextBox63.TextChanged
        If nbar(1, 13) > 0 Then
            Re(13) = Val(TextBox63.Text)
        Else
            TextBox63.Text = CStr(Re(13))
        End If
    End Sub

    ''' <summary>
    ''' Area(13) is stored only for a live element 13.
    ''' </summary>
    Private Sub TextBox62_TextChanged(sender As Object, e As EventArgs) Handles TextBox62.TextChanged
        If nbar(1, 13) > 0 Then
            Area(13) = Val(TextBox62.Text)
        Else
            TextBox62.Text = CStr(Area(13))
        End If
    End Sub

    ''' <summary>
    ''' SecI(13) is stored only for a live element 13.
    ''' </summary>
    Private Sub TextBox61_TextChanged(sender As Object, e As EventArgs) Handles TextBox61.TextChanged
        If nbar(1, 13) > 0 Then
            SecI(13) = Val(TextBox61.Text)
        Else
            TextBox61.Text = CStr(SecI(13))
        End If
    End Sub

    ''' <summary>
    ''' Adds, renumbers or removes element 14, gated by element 13 and blocked by a live element 15.
    ''' </summary>
    Private Sub TextBox70_TextChanged(sender As Object, e As EventArgs) Handles TextBox70.TextChanged
        If nbar(1, 13) > 0 Then
            If Val(TextBox70.Text) > 0 Then
                nbar(1, 14) = Val(TextBox70.Text)
                nodewarning(nbar(1, 14), TextBox70, "1")
                If nel < 14 Then
                    nel = 14
                End If
                TextBox256.Text = CStr(nel)
            Else
                If nbar(1, 15) > 0 Then
                    TextBox70.Text = CStr(nbar(1, 14))
                Else
                    ' Removing tail element 14 sets nel to 13.
                    nel = 13
                    TextBox70.Text = "-1"
                    TextBox256.Text = CStr(nel)
                    nbar(1, 14) = -1
                End If
            End If
        Else
            TextBox70.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of element 14, with the same gate.
    ''' </summary>
    Private Sub TextBox69_TextChanged(sender As Object, e As EventArgs) Handles TextBox69.TextChanged
        If nbar(1, 14) > 0 Then
            nbar(2, 14) = Val(TextBox69.Text)
            nodewarning(nbar(2, 14), TextBox69, "0")
        Else
            TextBox69.Text = CStr(nbar(2, 14))
        End If
    End Sub

    ''' <summary>
    ''' Re(14) is written only while element 14 is live.
    ''' </summary>
    Private Sub TextBox68_TextChanged(sender As Object, e As EventArgs) Handles TextBox68.TextChanged
        If nbar(1, 14) > 0 Then
            Re(14) = Val(TextBox68.Text)
        Else
            TextBox68.Text = CStr(Re(14))
        End If
    End Sub

    ''' <summary>
    ''' Area(14) is written only while element 14 is live.
    ''' </summary>
    Private Sub TextBox67_TextChanged(sender As Object, e As EventArgs) Handles TextBox67.TextChanged
        If nbar(1, 14) > 0 Then
            Area(14) = Val(TextBox67.Text)
        Else
            TextBox67.Text = CStr(Area(14))
        End If
    End Sub

    ''' <summary>
    ''' SecI(14) is written only while element 14 is live.
    ''' </summary>
    Private Sub TextBox66_TextChanged(sender As Object, e As EventArgs) Handles TextBox66.TextChanged
        If nbar(1, 14) > 0 Then
            SecI(14) = Val(TextBox66.Text)
        Else
            TextBox66.Text = CStr(SecI(14))
        End If
    End Sub

    ''' <summary>
    ''' Adds, renumbers or removes element 15, gated by element 14 and blocked by a live element 16.
    ''' </summary>
    Private Sub TextBox75_TextChanged(sender As Object, e As EventArgs) Handles TextBox75.TextChanged
        If nbar(1, 14) > 0 Then
            If Val(TextBox75.Text) > 0 Then
                nbar(1, 15) = Val(TextBox75.Text)
                nodewarning(nbar(1, 15), TextBox75, "1")
                If nel < 15 Then
                    nel = 15
                End If
                TextBox256.Text = CStr(nel)
            Else
                If nbar(1, 16) > 0 Then
                    TextBox75.Text = CStr(nbar(1, 15))
                Else
                    ' Removing tail element 15 sets nel to 14.
                    nel = 14
                    TextBox75.Text = "-1"
                    TextBox256.Text = CStr(nel)
                    nbar(1, 15) = -1
                End If
            End If
        Else
            TextBox75.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of element 15, stored only while nbar(1, 15) is positive.
    ''' </summary>
    Private Sub TextBox74_TextChanged(sender As Object, e As EventArgs) Handles TextBox74.TextChanged
        If nbar(1, 15) > 0 Then
            nbar(2, 15) = Val(TextBox74.Text)
            nodewarning(nbar(2, 15), TextBox74, "0")
        Else
            TextBox74.Text = CStr(nbar(2, 15))
        End If
    End Sub

    ''' <summary>
    ''' Re(15) follows the element 15 gate.
    ''' </summary>
    Private Sub TextBox73_TextChanged(sender As Object, e As EventArgs) Handles TextBox73.TextChanged
        If nbar(1, 15) > 0 Then
            Re(15) = Val(TextBox73.Text)
        Else
            TextBox73.Text = CStr(Re(15))
        End If
    End Sub

    ''' <summary>
    ''' Area(15) follows the element 15 gate.
    ''' </summary>
    Private Sub TextBox72_TextChanged(sender As Object, e As EventArgs) Handles TextBox72.TextChanged
        If nbar(1, 15) > 0 Then
            Area(15) = Val(TextBox72.Text)
        Else
            TextBox72.Text = CStr(Area(15))
        End If
    End Sub

    ''' <summary>
    ''' SecI(15) follows the element 15 gate.
    ''' </summary>
    Private Sub TextBox71_TextChanged(sender As Object, e As EventArgs) Handles TextBox71.TextChanged
        If nbar(1, 15) > 0 Then
            SecI(15) = Val(TextBox71.Text)
        Else
            TextBox71.Text = CStr(SecI(15))
        End If
    End Sub

    ''' <summary>
    ''' Adds, renumbers or removes element 16. Whether removal is blocked depends on nbar(1, 17),
    ''' the next element's first node.
    ''' </summary>
    Private Sub TextBox80_TextChanged(sender As Object, e As EventArgs) Handles TextBox80.TextChanged
        If nbar(1, 15) > 0 Then
            If Val(TextBox80.Text) > 0 Then
                nbar(1, 16) = Val(TextBox80.Text)
                nodewarning(nbar(1, 16), TextBox80, "1")
                If nel < 16 Then
                    nel = 16
                End If
                TextBox256.Text = CStr(nel)
            Else
                If nbar(1, 17) > 0 Then
                    TextBox80.Text = CStr(nbar(1, 16))
                Else
                    ' Removing tail element 16 sets nel to 15.
                    nel = 15
                    TextBox80.Text = "-1"
                    TextBox256.Text = CStr(nel)
                    nbar(1, 16) = -1
                End If
            End If
        Else
            TextBox80.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of element 16, written only while element 16 is live.
    ''' </summary>
    Private Sub TextBox79_TextChanged(sender As Object, e As EventArgs) Handles TextBox79.TextChanged
        If nbar(1, 16) > 0 Then
            nbar(2, 16) = Val(TextBox79.Text)
            nodewarning(nbar(2, 16), TextBox79, "0")
        Else
            TextBox79.Text = CStr(nbar(2, 16))
        End If
    End Sub

    ''' <summary>
    ''' Re(16) is stored only for a live element 16.
    ''' </summary>
    Private Sub TextBox78_TextChanged(sender As Object, e As EventArgs) Handles TextBox78.TextChanged
        If nbar(1, 16) > 0 Then
            Re(16) = Val(TextBox78.Text)
        Else
            TextBox78.Text = CStr(Re(16))
        End If
    End Sub

    ''' <summary>
    ''' Area(16) is stored only for a live element 16.
    ''' </summary>
    Private Sub TextBox77_TextChanged(sender As Object, e As EventArgs) Handles TextBox77.TextChanged
        If nbar(1, 16) > 0 Then
            Area(16) = Val(TextBox77.Text)
        Else
            TextBox77.Text = CStr(Area(16))
        End If
    End Sub

    ''' <summary>
    ''' SecI(16) is stored only for a live element 16, otherwise the box shows the stored value.
    ''' </summary>
    Private Sub TextBox76_TextChanged(sender As Object, e As EventArgs) Handles TextBox76.TextChanged
        If nbar(1, 16) > 0 Then
            SecI(16) = Val(TextBox76.Text)
        Else
            TextBox76.Text = CStr(SecI(16))
        End If
    End Sub

End Class
