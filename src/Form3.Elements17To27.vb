' Keeps the element table for elements 17 through 27 in step with their text boxes. Each element i
' has a first-node box numbered 5i. Elements 17 to 26 also have a second-node box and boxes for
' Re, Area and SecI, numbered 5i - 1 down to 5i - 4. Elements form a chain: every field of element
' i accepts input only while nbar(1, i) is positive, and the first-node box of element i accepts
' input only while element i - 1 has a positive first node, so elements are added in order. nel is
' shown in TextBox256; entering a first node raises it to that element's index, and removing the
' last element lowers it by one. A handler that rejects input writes the stored value back into
' its own box, which raises TextChanged once more and then settles because the text no longer
' changes.
Option Explicit On

Imports System.Math
Imports System.Drawing.Drawing2D
Partial Public Class Form3
    Inherits Form

    ''' <summary>
    ''' Reads the first node of element 17. Val takes the leading number, so "12abc" gives 12, and
    ''' an empty or non-numeric box gives 0, which leads to the removal branch. CInt rounds halves
    ''' to even, so 2.5 is stored as 2.
    ''' </summary>
    Private Sub TextBox85_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox85.TextChanged
        ' Element 16 must have a positive first node. If it does not, the box is forced to -1, and
        ' that write fires this handler again; the second pass takes the same branch with the text
        ' already -1, so no further event follows.
        If nbar(1, 16) > 0 Then
            If Val(TextBox85.Text) > 0 Then
                nbar(1, 17) = CInt(Val(TextBox85.Text))
                nodewarning(nbar(1, 17), TextBox85, "1")
                ' nel only grows here: re-entering a node for element 17 while nel is 20 leaves
                ' nel at 20.
                If nel < 17 Then nel = 17
                TextBox256.Text = nel
            Else
                ' Zero, negative or unreadable input may not remove element 17 while element 18
                ' still exists. Instead the stored node is written back, which re-enters this
                ' handler with a positive value and stores it again.
                If nbar(1, 18) > 0 Then
                    TextBox85.Text = nbar(1, 17)
                Else
                    ' Removes the last element. With elements up to 17 defined, entering 0 sets
                    ' nel to 16 and marks element 17 absent with -1. Its second node, Re, Area and
                    ' SecI entries are left as they were.
                    nel = 16
                    TextBox85.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 17) = -1
                End If
            End If
        Else
            TextBox85.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Second node of element 17. Unlike the first node, any integer is kept, including 0 and
    ''' negatives, and nodewarning is passed "0" instead of "1".
    ''' </summary>
    Private Sub TextBox84_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox84.TextChanged
        If nbar(1, 17) > 0 Then
            nbar(2, 17) = CInt(Val(TextBox84.Text))
            nodewarning(nbar(2, 17), TextBox84, "0")
        Else
            ' With no element 17, typing is undone by writing the stored value back. The write
            ' re-enters this handler, takes the same branch and stops, because the text now
            ' matches.
            TextBox84.Text = nbar(2, 17)
        End If
    End Sub

    ''' <summary>
    ''' Val keeps the full Double for Re, Area and SecI, so 2.5 is stored as 2.5, not rounded as
    ''' node numbers are.
    ''' </summary>
    Private Sub TextBox83_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox83.TextChanged
        If nbar(1, 17) > 0 Then
            Re(17) = Val(TextBox83.Text)
        Else
            TextBox83.Text = Re(17)
        End If
    End Sub

    ''' <summary>
    ''' Any number Val can read is accepted, and an empty box stores 0 in Area(17).
    ''' </summary>
    Private Sub TextBox82_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox82.TextChanged
        If nbar(1, 17) > 0 Then
            Area(17) = Val(TextBox82.Text)
        Else
            TextBox82.Text = Area(17)
        End If
    End Sub

    Private Sub TextBox81_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox81.TextChanged
        If nbar(1, 17) > 0 Then
            SecI(17) = Val(TextBox81.Text)
        Else
            TextBox81.Text = SecI(17)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rules as element 17's first node, shifted by one: it needs element 17, and
    ''' removal needs element 19 to be absent.
    ''' </summary>
    Private Sub TextBox90_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox90.TextChanged
        If nbar(1, 17) > 0 Then
            If Val(TextBox90.Text) > 0 Then
                nbar(1, 18) = CInt(Val(TextBox90.Text))
                nodewarning(nbar(1, 18), TextBox90, "1")
                If nel < 18 Then nel = 18
                TextBox256.Text = nel
            Else
                ' Example: elements up to 19 are defined and TextBox90 is cleared. Val gives 0 and
                ' nbar(1, 19) is positive, so the box shows nbar(1, 18) again and nel stays 19.
                If nbar(1, 19) > 0 Then
                    TextBox90.Text = nbar(1, 18)
                Else
                    ' Example: elements up to 18 are defined and 0 is entered. nel falls from 18
                    ' to 17 and nbar(1, 18) becomes -1. The TextBox90 write re-enters with -1 and
                    ' repeats this branch without further change.
                    nel = 17
                    TextBox90.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 18) = -1
                End If
            End If
        Else
            TextBox90.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Once element 18 is removed, nbar(1, 18) is -1, so this box and the three after it snap back
    ''' to their stored values on every edit.
    ''' </summary>
    Private Sub TextBox89_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox89.TextChanged
        If nbar(1, 18) > 0 Then
            nbar(2, 18) = CInt(Val(TextBox89.Text))
            nodewarning(nbar(2, 18), TextBox89, "0")
        Else
            TextBox89.Text = nbar(2, 18)
        End If
    End Sub

    Private Sub TextBox88_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox88.TextChanged
        If nbar(1, 18) > 0 Then
            Re(18) = Val(TextBox88.Text)
        Else
            TextBox88.Text = Re(18)
        End If
    End Sub

    Private Sub TextBox87_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox87.TextChanged
        If nbar(1, 18) > 0 Then
            Area(18) = Val(TextBox87.Text)
        Else
            TextBox87.Text = Area(18)
        End If
    End Sub

    Private Sub TextBox86_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox86.TextChanged
        If nbar(1, 18) > 0 Then
            SecI(18) = Val(TextBox86.Text)
        Else
            TextBox86.Text = SecI(18)
        End If
    End Sub

    ''' <summary>
    ''' The gate reads nbar(1, 18), so a removed element 18, stored as -1, blocks this box just as
    ''' an element never entered would.
    ''' </summary>
    Private Sub TextBox95_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox95.TextChanged
        If nbar(1, 18) > 0 Then
            If Val(TextBox95.Text) > 0 Then
                nbar(1, 19) = CInt(Val(TextBox95.Text))
                nodewarning(nbar(1, 19), TextBox95, "1")
                ' Because each first node needs its predecessor, raising nel to 19 here keeps it
                ' at the highest element index entered so far.
                If nel < 19 Then nel = 19
                TextBox256.Text = nel
            Else
                If nbar(1, 20) > 0 Then
                    TextBox95.Text = nbar(1, 19)
                Else
                    nel = 18
                    TextBox95.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 19) = -1
                End If
            End If
        Else
            ' Text forced to -1 is read back by Val as -1, which is not positive, so the next pass
            ' can never store it as a node.
            TextBox95.Text = "-1"
        End If
    End Sub

    Private Sub TextBox94_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox94.TextChanged
        If nbar(1, 19) > 0 Then
            nbar(2, 19) = CInt(Val(TextBox94.Text))
            nodewarning(nbar(2, 19), TextBox94, "0")
        Else
            TextBox94.Text = nbar(2, 19)
        End If
    End Sub

    Private Sub TextBox93_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox93.TextChanged
        If nbar(1, 19) > 0 Then
            Re(19) = Val(TextBox93.Text)
        Else
            TextBox93.Text = Re(19)
        End If
    End Sub

    Private Sub TextBox92_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox92.TextChanged
        If nbar(1, 19) > 0 Then
            Area(19) = Val(TextBox92.Text)
        Else
            TextBox92.Text = Area(19)
        End If
    End Sub

    Private Sub TextBox91_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox91.TextChanged
        If nbar(1, 19) > 0 Then
            SecI(19) = Val(TextBox91.Text)
        Else
            TextBox91.Text = SecI(19)
        End If
    End Sub

    ''' <summary>
    ''' A value beyond the Integer range makes CInt throw OverflowException inside this handler,
    ''' before nbar or nel change.
    ''' </summary>
    Private Sub TextBox100_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox100.TextChanged
        If nbar(1, 19) > 0 Then
            If Val(TextBox100.Text) > 0 Then
                nbar(1, 20) = CInt(Val(TextBox100.Text))
                nodewarning(nbar(1, 20), TextBox100, "1")
                If nel < 20 Then nel = 20
                TextBox256.Text = nel
            Else
                If nbar(1, 21) > 0 Then
                    TextBox100.Text = nbar(1, 20)
                Else
                    nel = 19
                    TextBox100.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 20) = -1
                End If
            End If
        Else
            TextBox100.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Negative input is stored as given, for example "-3" stores -3 in nbar(2, 20), because this
    ''' box has no positive check.
    ''' </summary>
    Private Sub TextBox99_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox99.TextChanged
        If nbar(1, 20) > 0 Then
            nbar(2, 20) = CInt(Val(TextBox99.Text))
            nodewarning(nbar(2, 20), TextBox99, "0")
        Else
            TextBox99.Text = nbar(2, 20)
        End If
    End Sub

    Private Sub TextBox98_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox98.TextChanged
        If nbar(1, 20) > 0 Then
            Re(20) = Val(TextBox98.Text)
        Else
            TextBox98.Text = Re(20)
        End If
    End Sub

    Private Sub TextBox97_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox97.TextChanged
        If nbar(1, 20) > 0 Then
            Area(20) = Val(TextBox97.Text)
        Else
            TextBox97.Text = Area(20)
        End If
    End Sub

    ''' <summary>
    ''' SecI(20) is written on every keystroke, so a partial entry such as "1." is stored as 1 until
    ''' the typing completes.
    ''' </summary>
    Private Sub TextBox96_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox96.TextChanged
        If nbar(1, 20) > 0 Then
            SecI(20) = Val(TextBox96.Text)
        Else
            TextBox96.Text = SecI(20)
        End If
    End Sub

    ''' <summary>
    ''' Removal must go from the top down: element 21 can be removed only after element 22, and each
    ''' removal lowers nel by exactly one.
    ''' </summary>
    Private Sub TextBox105_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox105.TextChanged
        If nbar(1, 20) > 0 Then
            If Val(TextBox105.Text) > 0 Then
                nbar(1, 21) = CInt(Val(TextBox105.Text))
                nodewarning(nbar(1, 21), TextBox105, "1")
                If nel < 21 Then nel = 21
                TextBox256.Text = nel
            Else
                If nbar(1, 22) > 0 Then
                    TextBox105.Text = nbar(1, 21)
                Else
                    ' nel is set to 20 outright, not decremented, so it names the new last element
                    ' whatever value it held before.
                    nel = 20
                    TextBox105.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 21) = -1
                End If
            End If
        Else
            TextBox105.Text = "-1"
        End If
    End Sub

    Private Sub TextBox104_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox104.TextChanged
        If nbar(1, 21) > 0 Then
            nbar(2, 21) = CInt(Val(TextBox104.Text))
            nodewarning(nbar(2, 21), TextBox104, "0")
        Else
            TextBox104.Text = nbar(2, 21)
        End If
    End Sub

    Private Sub TextBox103_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox103.TextChanged
        If nbar(1, 21) > 0 Then
            Re(21) = Val(TextBox103.Text)
        Else
            TextBox103.Text = Re(21)
        End If
    End Sub

    Private Sub TextBox102_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox102.TextChanged
        If nbar(1, 21) > 0 Then
            Area(21) = Val(TextBox102.Text)
        Else
            TextBox102.Text = Area(21)
        End If
    End Sub

    Private Sub TextBox101_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox101.TextChanged
        If nbar(1, 21) > 0 Then
            SecI(21) = Val(TextBox101.Text)
        Else
            TextBox101.Text = SecI(21)
        End If
    End Sub

    ''' <summary>
    ''' Element 22's first node; it needs element 21 and blocks removal while element 23 exists.
    ''' </summary>
    Private Sub TextBox110_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox110.TextChanged
        If nbar(1, 21) > 0 Then
            If Val(TextBox110.Text) > 0 Then
                nbar(1, 22) = CInt(Val(TextBox110.Text))
                nodewarning(nbar(1, 22), TextBox110, "1")
                If nel < 22 Then nel = 22
                TextBox256.Text = nel
            Else
                If nbar(1, 23) > 0 Then
                    TextBox110.Text = nbar(1, 22)
                Else
                    nel = 21
                    TextBox110.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 22) = -1
                End If
            End If
        Else
            ' While element 21 is absent, any typing here snaps back to -1, so the box reads -1
            ' until element 21 gets a first node.
            TextBox110.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' nbar(2, 22) survives removal of element 22. Re-adding a first node makes this box editable
    ''' again, with the earlier value still stored.
    ''' </summary>
    Private Sub TextBox109_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox109.TextChanged
        If nbar(1, 22) > 0 Then
            nbar(2, 22) = CInt(Val(TextBox109.Text))
            nodewarning(nbar(2, 22), TextBox109, "0")
        Else
            TextBox109.Text = nbar(2, 22)
        End If
    End Sub

    Private Sub TextBox108_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox108.TextChanged
        If nbar(1, 22) > 0 Then
            Re(22) = Val(TextBox108.Text)
        Else
            TextBox108.Text = Re(22)
        End If
    End Sub

    Private Sub TextBox107_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox107.TextChanged
        If nbar(1, 22) > 0 Then
            Area(22) = Val(TextBox107.Text)
        Else
            TextBox107.Text = Area(22)
        End If
    End Sub

    Private Sub TextBox106_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox106.TextChanged
        If nbar(1, 22) > 0 Then
            SecI(22) = Val(TextBox106.Text)
        Else
            TextBox106.Text = SecI(22)
        End If
    End Sub

    ''' <summary>
    ''' Element 23's first node follows the chain rule: it needs element 22 and blocks removal while
    ''' element 24 exists.
    ''' </summary>
    Private Sub TextBox115_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox115.TextChanged
        If nbar(1, 22) > 0 Then
            If Val(TextBox115.Text) > 0 Then
                nbar(1, 23) = CInt(Val(TextBox115.Text))
                nodewarning(nbar(1, 23), TextBox115, "1")
                If nel < 23 Then nel = 23
                TextBox256.Text = nel
            Else
                ' Writing nbar(1, 23) back re-enters this handler with a positive value, so
                ' nodewarning runs again for the same node.
                If nbar(1, 24) > 0 Then
                    TextBox115.Text = nbar(1, 23)
                Else
                    nel = 22
                    TextBox115.Text = "-1"
                    TextBox256.Text = nel
                    ' -1 marks the element absent. It is the value the chain checks read as not
                    ' positive, both in element 24's first-node handler and in this element's
                    ' other four boxes.
                    nbar(1, 23) = -1
                End If
            End If
        Else
            TextBox115.Text = "-1"
        End If
    End Sub

    Private Sub TextBox114_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox114.TextChanged
        If nbar(1, 23) > 0 Then
            nbar(2, 23) = CInt(Val(TextBox114.Text))
            nodewarning(nbar(2, 23), TextBox114, "0")
        Else
            TextBox114.Text = nbar(2, 23)
        End If
    End Sub

    Private Sub TextBox113_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox113.TextChanged
        If nbar(1, 23) > 0 Then
            Re(23) = Val(TextBox113.Text)
        Else
            TextBox113.Text = Re(23)
        End If
    End Sub

    Private Sub TextBox112_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox112.TextChanged
        If nbar(1, 23) > 0 Then
            Area(23) = Val(TextBox112.Text)
        Else
            TextBox112.Text = Area(23)
        End If
    End Sub

    Private Sub TextBox111_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox111.TextChanged
        If nbar(1, 23) > 0 Then
            SecI(23) = Val(TextBox111.Text)
        Else
            TextBox111.Text = SecI(23)
        End If
    End Sub

    ''' <summary>
    ''' Element 24's first node; the pattern is the same, with TextBox120 holding node 1 and
    ''' TextBox119 to TextBox116 holding the other fields.
    ''' </summary>
    Private Sub TextBox120_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox120.TextChanged
        If nbar(1, 23) > 0 Then
            If Val(TextBox120.Text) > 0 Then
                nbar(1, 24) = CInt(Val(TextBox120.Text))
                nodewarning(nbar(1, 24), TextBox120, "1")
                If nel < 24 Then nel = 24
                TextBox256.Text = nel
            Else
                If nbar(1, 25) > 0 Then
                    TextBox120.Text = nbar(1, 24)
                Else
                    ' Example: elements up to 24 are defined and "abc" is typed. Val gives 0 and
                    ' nbar(1, 25) is not positive, so nel becomes 23.
                    nel = 23
                    TextBox120.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 24) = -1
                End If
            End If
        Else
            TextBox120.Text = "-1"
        End If
    End Sub

    Private Sub TextBox119_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox119.TextChanged
        If nbar(1, 24) > 0 Then
            nbar(2, 24) = CInt(Val(TextBox119.Text))
            nodewarning(nbar(2, 24), TextBox119, "0")
        Else
            TextBox119.Text = nbar(2, 24)
        End If
    End Sub

    Private Sub TextBox118_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox118.TextChanged
        If nbar(1, 24) > 0 Then
            Re(24) = Val(TextBox118.Text)
        Else
            TextBox118.Text = Re(24)
        End If
    End Sub

    Private Sub TextBox117_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox117.TextChanged
        If nbar(1, 24) > 0 Then
            Area(24) = Val(TextBox117.Text)
        Else
            TextBox117.Text = Area(24)
        End If
    End Sub

    Private Sub TextBox116_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox116.TextChanged
        If nbar(1, 24) > 0 Then
            SecI(24) = Val(TextBox116.Text)
        Else
            TextBox116.Text = SecI(24)
        End If
    End Sub

    ''' <summary>
    ''' Element 25's first node; it needs nbar(1, 24) positive and checks nbar(1, 26) before any
    ''' removal.
    ''' </summary>
    Private Sub TextBox125_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox125.TextChanged
        If nbar(1, 24) > 0 Then
            If Val(TextBox125.Text) > 0 Then
                nbar(1, 25) = CInt(Val(TextBox125.Text))
                nodewarning(nbar(1, 25), TextBox125, "1")
                If nel < 25 Then nel = 25
                TextBox256.Text = nel
            Else
                If nbar(1, 26) > 0 Then
                    TextBox125.Text = nbar(1, 25)
                Else
                    nel = 24
                    TextBox125.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 25) = -1
                End If
            End If
        Else
            TextBox125.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' nodewarning receives the stored integer, not the raw text, so "7.6" is passed as 8.
    ''' </summary>
    Private Sub TextBox124_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox124.TextChanged
        If nbar(1, 25) > 0 Then
            nbar(2, 25) = CInt(Val(TextBox124.Text))
            nodewarning(nbar(2, 25), TextBox124, "0")
        Else
            TextBox124.Text = nbar(2, 25)
        End If
    End Sub

    Private Sub TextBox123_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox123.TextChanged
        If nbar(1, 25) > 0 Then
            Re(25) = Val(TextBox123.Text)
        Else
            TextBox123.Text = Re(25)
        End If
    End Sub

    Private Sub TextBox122_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox122.TextChanged
        If nbar(1, 25) > 0 Then
            Area(25) = Val(TextBox122.Text)
        Else
            TextBox122.Text = Area(25)
        End If
    End Sub

    Private Sub TextBox121_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox121.TextChanged
        If nbar(1, 25) > 0 Then
            SecI(25) = Val(TextBox121.Text)
        Else
            TextBox121.Text = SecI(25)
        End If
    End Sub

    ''' <summary>
    ''' Element 26's first node; it is the last element in this group with all five fields shown
    ''' here.
    ''' </summary>
    Private Sub TextBox130_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox130.TextChanged
        If nbar(1, 25) > 0 Then
            If Val(TextBox130.Text) > 0 Then
                nbar(1, 26) = CInt(Val(TextBox130.Text))
                nodewarning(nbar(1, 26), TextBox130, "1")
                If nel < 26 Then nel = 26
                TextBox256.Text = nel
            Else
                ' Removal is refused while element 27 has a positive first node, which is checked
                ' through nbar(1, 27).
                If nbar(1, 27) > 0 Then
                    TextBox130.Text = nbar(1, 26)
                Else
                    nel = 25
                    TextBox130.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 26) = -1
                End If
            End If
        Else
            TextBox130.Text = "-1"
        End If
    End Sub

    Private Sub TextBox129_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox129.TextChanged
        If nbar(1, 26) > 0 Then
            nbar(2, 26) = CInt(Val(TextBox129.Text))
            nodewarning(nbar(2, 26), TextBox129, "0")
        Else
            TextBox129.Text = nbar(2, 26)
        End If
    End Sub

    Private Sub TextBox128_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox128.TextChanged
        If nbar(1, 26) > 0 Then
            Re(26) = Val(TextBox128.Text)
        Else
            TextBox128.Text = Re(26)
        End If
    End Sub

    Private Sub TextBox127_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox127.TextChanged
        If nbar(1, 26) > 0 Then
            Area(26) = Val(TextBox127.Text)
        Else
            TextBox127.Text = Area(26)
        End If
    End Sub

    Private Sub TextBox126_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox126.TextChanged
        If nbar(1, 26) > 0 Then
            SecI(26) = Val(TextBox126.Text)
        Else
            TextBox126.Text = SecI(26)
        End If
    End Sub

    ''' <summary>
    ''' Element 27's first node is the only field of element 27 handled here. It needs element 26
    ''' and raises nel to at least 27.
    ''' </summary>
    Private Sub TextBox135_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox135.TextChanged
        If nbar(1, 26) > 0 Then
            If Val(TextBox135.Text) > 0 Then
                nbar(1, 27) = CInt(Val(TextBox135.Text))
                nodewarning(nbar(1, 27), TextBox135, "1")
                If nel < 27 Then nel = 27
                TextBox256.Text = nel
            Else
                ' Removal of element 27 checks nbar(1, 28), the element just beyond this group, in
                ' the same way as the earlier elements.
                If nbar(1, 28) > 0 Then
                    TextBox135.Text = nbar(1, 27)
                Else
                    ' Example: elements up to 27 are defined and 0 is entered. nel falls to 26 and
                    ' nbar(1, 27) becomes -1.
                    nel = 26
                    TextBox135.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 27) = -1
                End If
            End If
        Else
            TextBox135.Text = "-1"
        End If
    End Sub

End Class
