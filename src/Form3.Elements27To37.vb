' Keeps the text boxes on Form3 and the shared arrays nbar, Re, Area and SecI in step for elements
' 27 to 37, with one TextChanged handler per field. Each handler for element k first tests nbar(1,
' k) > 0. If the test passes, the typed text is parsed with Val and stored. If it fails, the box
' is rewritten from the stored value, so the edit is refused. The handler for nbar(1, k+1) is
' gated on element k and keeps the count nel and its display in TextBox256 current, so elements
' switch on in order and switch off only from the end.
Imports Microsoft.VisualBasic.Strings
Imports System.Math
Imports Microsoft.VisualBasic.Compatibility.VB6
Imports Microsoft.VisualBasic
Imports System.Drawing.Drawing2D


Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Second-value handler for element 27. The same shape repeats for each later element, with
    ''' only the index and the box changing. nodewarning is given the new value with the flag "0",
    ''' while the first-value handlers below pass "1".
    ''' </summary>
    Private Sub TextBox134_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox134.TextChanged
        ' The switch-off branches of the first-value handlers write -1 into nbar(1, k), and that
        ' value fails this test, which locks every field of the element.
        If nbar(1, 27) > 0 Then
            ' Val reads the leading number and ignores the rest. "12abc" stores 12, and a blank
            ' box or a leading letter stores 0 without raising an error.
            nbar(2, 27) = Val(TextBox134.Text)
            nodewarning(nbar(2, 27), TextBox134, "0")
        Else
            ' Element 27 is not in use, so the typed text is discarded and the box is rewritten
            ' from nbar(2, 27). Any change event this raises lands in the same branch with the
            ' same value.
            TextBox134.Text = nbar(2, 27)
        End If
    End Sub
    ''' <summary>
    ''' Re(27) uses the same gate as the other fields of element 27. No nodewarning call follows, so
    ''' Re, Area and SecI accept whatever number Val returns, including 0 or a negative.
    ''' </summary>
    Private Sub TextBox133_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox133.TextChanged
        If nbar(1, 27) > 0 Then
            Re(27) = Val(TextBox133.Text)
        Else
            ' Refuses the edit while element 27 is off by showing Re(27) again, so the box mirrors
            ' the array for an inactive element.
            TextBox133.Text = Re(27)
        End If

    End Sub
    ''' <summary>
    ''' Area(27) follows the same write-or-revert rule. Blanking the box while the element is active
    ''' writes 0 into Area(27).
    ''' </summary>
    Private Sub TextBox132_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox132.TextChanged
        If nbar(1, 27) > 0 Then
            Area(27) = Val(TextBox132.Text)
        Else
            TextBox132.Text = Area(27)
        End If
    End Sub
    ''' <summary>
    ''' Last of the four fields gated on element 27. The TextBox140 handler that follows is the one
    ''' that switches element 28 on or off.
    ''' </summary>
    Private Sub TextBox131_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox131.TextChanged
        If nbar(1, 27) > 0 Then
            SecI(27) = Val(TextBox131.Text)
        Else
            TextBox131.Text = SecI(27)
        End If
    End Sub
    ''' <summary>
    ''' First-value handler for element 28 and the template for the switches below. For element k
    ''' the box is TextBox(140 + 5*(k - 28)), so element 33 uses TextBox165, and the four boxes
    ''' counting down from it hold nbar(2, k), Re, Area and SecI. A positive entry switches the
    ''' element on, and zero, a negative or a blank tries to switch it off.
    ''' </summary>
    Private Sub TextBox140_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox140.TextChanged
        ' Element 28 can only be edited while element 27 is active, so element 28 cannot be
        ' started with 27 missing.
        If nbar(1, 27) > 0 Then
            ' Any text that Val reads as positive switches element 28 on. "0", "-3" or a blank box
            ' falls through to the branches below.
            If Val(TextBox140.Text) > 0 Then
                nbar(1, 28) = Val(TextBox140.Text)
                nodewarning(nbar(1, 28), TextBox140, "1")
                ' nel only grows here. With nel at 30, re-entering a value for element 28 leaves
                ' nel at 30, so editing an earlier element never shrinks the count.
                If nel < 28 Then nel = 28
                ' TextBox256 is refreshed even when nel did not change, so it shows nel after
                ' every accepted entry.
                TextBox256.Text = nel

            ElseIf nbar(1, 29) > 0 Then
                ' Element 29 is still active, and switching 28 off would leave a gap, so the old
                ' value is put back. Setting Text fires this handler again. If the restored value
                ' is positive, that pass takes the first branch and stores the same number.
                TextBox140.Text = nbar(1, 28)
            Else
                ' Switch-off path, reached only when element 29 is not in use. With nel at 28,
                ' clearing this box sets nel to 27.
                nel = 27
                ' The box is set before the array. If the text changes, the event this raises
                ' re-enters the handler, Val gives -1, and the call lands in this same branch,
                ' repeating these assignments before nbar(1, 28) is written below.
                TextBox140.Text = -1
                TextBox256.Text = nel
                ' This -1 makes the four element-28 field handlers refuse edits. It also makes the
                ' element-29 first-value handler force its box to -1.
                nbar(1, 28) = -1
            End If
        Else
            ' With element 27 off, any typing here is replaced by -1, so element 28 cannot be
            ' started before 27.
            TextBox140.Text = -1
        End If
    End Sub
    ''' <summary>
    ''' Element 28 fields repeat the element-27 pattern, now gated on nbar(1, 28), which only the
    ''' TextBox140 handler above writes in this file.
    ''' </summary>
    Private Sub TextBox139_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox139.TextChanged
        If nbar(1, 28) > 0 Then
            nbar(2, 28) = Val(TextBox139.Text)
            nodewarning(nbar(2, 28), TextBox139, "0")
        Else
            TextBox139.Text = nbar(2, 28)
        End If
    End Sub
    Private Sub TextBox138_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox138.TextChanged
        If nbar(1, 28) > 0 Then
            Re(28) = Val(TextBox138.Text)
        Else
            TextBox138.Text = Re(28)
        End If

    End Sub
    Private Sub TextBox137_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox137.TextChanged
        If nbar(1, 28) > 0 Then
            Area(28) = Val(TextBox137.Text)
        Else
            TextBox137.Text = Area(28)
        End If
    End Sub
    Private Sub TextBox136_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox136.TextChanged
        If nbar(1, 28) > 0 Then
            SecI(28) = Val(TextBox136.Text)
        Else
            TextBox136.Text = SecI(28)
        End If
    End Sub
    ''' <summary>
    ''' Switches element 29 on or off exactly as TextBox140 does for 28, with every index moved up
    ''' by one. It requires element 28 to be active and will not switch off while element 30 is
    ''' active.
    ''' </summary>
    Private Sub TextBox145_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox145.TextChanged
        If nbar(1, 28) > 0 Then
            If Val(TextBox145.Text) > 0 Then
                nbar(1, 29) = Val(TextBox145.Text)
                nodewarning(nbar(1, 29), TextBox145, "1")
                If nel < 29 Then nel = 29
                TextBox256.Text = nel

            ElseIf nbar(1, 30) > 0 Then
                TextBox145.Text = nbar(1, 29)
            Else
                ' Example: with elements 27 to 29 in use and 30 off, clearing this box sets nel to
                ' 28 and marks nbar(1, 29) as -1.
                nel = 28
                TextBox145.Text = -1
                TextBox256.Text = nel
                nbar(1, 29) = -1
            End If
        Else
            TextBox145.Text = -1
        End If
    End Sub
    Private Sub TextBox144_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox144.TextChanged
        If nbar(1, 29) > 0 Then
            nbar(2, 29) = Val(TextBox144.Text)
            nodewarning(nbar(2, 29), TextBox144, "0")
        Else
            TextBox144.Text = nbar(2, 29)
        End If
    End Sub
    Private Sub TextBox143_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox143.TextChanged
        If nbar(1, 29) > 0 Then
            Re(29) = Val(TextBox143.Text)
        Else
            TextBox143.Text = Re(29)
        End If

    End Sub
    Private Sub TextBox142_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox142.TextChanged
        If nbar(1, 29) > 0 Then
            Area(29) = Val(TextBox142.Text)
        Else
            TextBox142.Text = Area(29)
        End If
    End Sub
    Private Sub TextBox141_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox141.TextChanged
        If nbar(1, 29) > 0 Then
            SecI(29) = Val(TextBox141.Text)
        Else
            TextBox141.Text = SecI(29)
        End If
    End Sub
    ''' <summary>
    ''' Switch for element 30. It needs element 29 active and refuses to switch off while nbar(1,
    ''' 31) is positive.
    ''' </summary>
    Private Sub TextBox150_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox150.TextChanged
        If nbar(1, 29) > 0 Then
            If Val(TextBox150.Text) > 0 Then
                nbar(1, 30) = Val(TextBox150.Text)
                nodewarning(nbar(1, 30), TextBox150, "1")
                If nel < 30 Then nel = 30
                TextBox256.Text = nel

            ElseIf nbar(1, 31) > 0 Then
                TextBox150.Text = nbar(1, 30)
            Else
                nel = 29
                TextBox150.Text = -1
                TextBox256.Text = nel
                nbar(1, 30) = -1
            End If
        Else
            TextBox150.Text = -1
        End If
    End Sub
    Private Sub TextBox149_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox149.TextChanged
        If nbar(1, 30) > 0 Then
            nbar(2, 30) = Val(TextBox149.Text)
            nodewarning(nbar(2, 30), TextBox149, "0")
        Else
            TextBox149.Text = nbar(2, 30)
        End If
    End Sub
    Private Sub TextBox148_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox148.TextChanged
        If nbar(1, 30) > 0 Then
            Re(30) = Val(TextBox148.Text)
        Else
            TextBox148.Text = Re(30)
        End If

    End Sub
    Private Sub TextBox147_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox147.TextChanged
        If nbar(1, 30) > 0 Then
            Area(30) = Val(TextBox147.Text)
        Else
            TextBox147.Text = Area(30)
        End If
    End Sub
    Private Sub TextBox146_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox146.TextChanged
        If nbar(1, 30) > 0 Then
            SecI(30) = Val(TextBox146.Text)
        Else
            TextBox146.Text = SecI(30)
        End If
    End Sub
    ''' <summary>
    ''' Switch for element 31. nel can rise to 31 here and falls back to 30 on switch-off.
    ''' </summary>
    Private Sub TextBox155_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox155.TextChanged
        If nbar(1, 30) > 0 Then
            If Val(TextBox155.Text) > 0 Then
                nbar(1, 31) = Val(TextBox155.Text)
                nodewarning(nbar(1, 31), TextBox155, "1")
                If nel < 31 Then nel = 31
                TextBox256.Text = nel

            ElseIf nbar(1, 32) > 0 Then
                TextBox155.Text = nbar(1, 31)
            Else
                nel = 30
                TextBox155.Text = -1
                TextBox256.Text = nel
                nbar(1, 31) = -1
            End If
        Else
            TextBox155.Text = -1
        End If
    End Sub
    Private Sub TextBox154_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox154.TextChanged
        If nbar(1, 31) > 0 Then
            nbar(2, 31) = Val(TextBox154.Text)
            nodewarning(nbar(2, 31), TextBox154, "0")
        Else
            TextBox154.Text = nbar(2, 31)
        End If
    End Sub
    Private Sub TextBox153_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox153.TextChanged
        If nbar(1, 31) > 0 Then
            Re(31) = Val(TextBox153.Text)
        Else
            TextBox153.Text = Re(31)
        End If

    End Sub
    Private Sub TextBox152_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox152.TextChanged
        If nbar(1, 31) > 0 Then
            Area(31) = Val(TextBox152.Text)
        Else
            TextBox152.Text = Area(31)
        End If
    End Sub
    Private Sub TextBox151_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox151.TextChanged
        If nbar(1, 31) > 0 Then
            SecI(31) = Val(TextBox151.Text)
        Else
            TextBox151.Text = SecI(31)
        End If
    End Sub
    ''' <summary>
    ''' Switch for element 32. The restore branch checks element 33 before it allows switch-off.
    ''' </summary>
    Private Sub TextBox160_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox160.TextChanged
        If nbar(1, 31) > 0 Then
            If Val(TextBox160.Text) > 0 Then
                nbar(1, 32) = Val(TextBox160.Text)
                nodewarning(nbar(1, 32), TextBox160, "1")
                If nel < 32 Then nel = 32
                TextBox256.Text = nel

            ElseIf nbar(1, 33) > 0 Then
                ' Put back because element 33 is still active, and clearing 32 would leave a gap
                ' below it.
                TextBox160.Text = nbar(1, 32)
            Else
                nel = 31
                TextBox160.Text = -1
                TextBox256.Text = nel
                nbar(1, 32) = -1
            End If
        Else
            TextBox160.Text = -1
        End If
    End Sub
    Private Sub TextBox159_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox159.TextChanged
        If nbar(1, 32) > 0 Then
            nbar(2, 32) = Val(TextBox159.Text)
            nodewarning(nbar(2, 32), TextBox159, "0")
        Else
            TextBox159.Text = nbar(2, 32)
        End If
    End Sub
    Private Sub TextBox158_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox158.TextChanged
        If nbar(1, 32) > 0 Then
            Re(32) = Val(TextBox158.Text)
        Else
            TextBox158.Text = Re(32)
        End If

    End Sub
    Private Sub TextBox157_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox157.TextChanged
        If nbar(1, 32) > 0 Then
            Area(32) = Val(TextBox157.Text)
        Else
            TextBox157.Text = Area(32)
        End If
    End Sub
    Private Sub TextBox156_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox156.TextChanged
        If nbar(1, 32) > 0 Then
            SecI(32) = Val(TextBox156.Text)
        Else
            TextBox156.Text = SecI(32)
        End If
    End Sub
    ''' <summary>
    ''' Switch for element 33. It is TextBox165, matching 140 + 5*(33 - 28).
    ''' </summary>
    Private Sub TextBox165_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox165.TextChanged
        If nbar(1, 32) > 0 Then
            If Val(TextBox165.Text) > 0 Then
                nbar(1, 33) = Val(TextBox165.Text)
                nodewarning(nbar(1, 33), TextBox165, "1")
                If nel < 33 Then nel = 33
                TextBox256.Text = nel

            ElseIf nbar(1, 34) > 0 Then
                TextBox165.Text = nbar(1, 33)
            Else
                nel = 32
                TextBox165.Text = -1
                TextBox256.Text = nel
                nbar(1, 33) = -1
            End If
        Else
            TextBox165.Text = -1
        End If
    End Sub
    Private Sub TextBox164_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox164.TextChanged
        If nbar(1, 33) > 0 Then
            nbar(2, 33) = Val(TextBox164.Text)
            nodewarning(nbar(2, 33), TextBox164, "0")
        Else
            TextBox164.Text = nbar(2, 33)
        End If
    End Sub
    Private Sub TextBox163_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox163.TextChanged
        If nbar(1, 33) > 0 Then
            Re(33) = Val(TextBox163.Text)
        Else
            TextBox163.Text = Re(33)
        End If

    End Sub
    Private Sub TextBox162_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox162.TextChanged
        If nbar(1, 33) > 0 Then
            Area(33) = Val(TextBox162.Text)
        Else
            TextBox162.Text = Area(33)
        End If
    End Sub
    Private Sub TextBox161_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox161.TextChanged
        If nbar(1, 33) > 0 Then
            SecI(33) = Val(TextBox161.Text)
        Else
            TextBox161.Text = SecI(33)
        End If
    End Sub
    ''' <summary>
    ''' Switch for element 34. It is gated on element 33 and cannot be cleared while element 35 is
    ''' in use.
    ''' </summary>
    Private Sub TextBox170_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox170.TextChanged
        If nbar(1, 33) > 0 Then
            If Val(TextBox170.Text) > 0 Then
                nbar(1, 34) = Val(TextBox170.Text)
                nodewarning(nbar(1, 34), TextBox170, "1")
                If nel < 34 Then nel = 34
                TextBox256.Text = nel

            ElseIf nbar(1, 35) > 0 Then
                TextBox170.Text = nbar(1, 34)
            Else
                nel = 33
                TextBox170.Text = -1
                TextBox256.Text = nel
                nbar(1, 34) = -1
            End If
        Else
            TextBox170.Text = -1
        End If
    End Sub
    Private Sub TextBox169_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox169.TextChanged
        If nbar(1, 34) > 0 Then
            nbar(2, 34) = Val(TextBox169.Text)
            nodewarning(nbar(2, 34), TextBox169, "0")
        Else
            TextBox169.Text = nbar(2, 34)
        End If
    End Sub
    Private Sub TextBox168_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox168.TextChanged
        If nbar(1, 34) > 0 Then
            Re(34) = Val(TextBox168.Text)
        Else
            TextBox168.Text = Re(34)
        End If

    End Sub
    Private Sub TextBox167_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox167.TextChanged
        If nbar(1, 34) > 0 Then
            Area(34) = Val(TextBox167.Text)
        Else
            TextBox167.Text = Area(34)
        End If
    End Sub
    Private Sub TextBox166_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox166.TextChanged
        If nbar(1, 34) > 0 Then
            SecI(34) = Val(TextBox166.Text)
        Else
            TextBox166.Text = SecI(34)
        End If
    End Sub
    ''' <summary>
    ''' Switch for element 35. On switch-off, nel returns to 34.
    ''' </summary>
    Private Sub TextBox175_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox175.TextChanged
        If nbar(1, 34) > 0 Then
            If Val(TextBox175.Text) > 0 Then
                nbar(1, 35) = Val(TextBox175.Text)
                nodewarning(nbar(1, 35), TextBox175, "1")
                If nel < 35 Then nel = 35
                TextBox256.Text = nel

            ElseIf nbar(1, 36) > 0 Then
                TextBox175.Text = nbar(1, 35)
            Else
                nel = 34
                TextBox175.Text = -1
                TextBox256.Text = nel
                nbar(1, 35) = -1
            End If
        Else
            TextBox175.Text = -1
        End If
    End Sub
    Private Sub TextBox174_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox174.TextChanged
        If nbar(1, 35) > 0 Then
            nbar(2, 35) = Val(TextBox174.Text)
            nodewarning(nbar(2, 35), TextBox174, "0")
        Else
            TextBox174.Text = nbar(2, 35)
        End If
    End Sub
    Private Sub TextBox173_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox173.TextChanged
        If nbar(1, 35) > 0 Then
            Re(35) = Val(TextBox173.Text)
        Else
            TextBox173.Text = Re(35)
        End If

    End Sub
    Private Sub TextBox172_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox172.TextChanged
        If nbar(1, 35) > 0 Then
            Area(35) = Val(TextBox172.Text)
        Else
            TextBox172.Text = Area(35)
        End If
    End Sub
    Private Sub TextBox171_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox171.TextChanged
        If nbar(1, 35) > 0 Then
            SecI(35) = Val(TextBox171.Text)
        Else
            TextBox171.Text = SecI(35)
        End If
    End Sub
    ''' <summary>
    ''' Switch for element 36. A positive entry raises nel to 36 only if nel was lower.
    ''' </summary>
    Private Sub TextBox180_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox180.TextChanged
        If nbar(1, 35) > 0 Then
            If Val(TextBox180.Text) > 0 Then
                nbar(1, 36) = Val(TextBox180.Text)
                nodewarning(nbar(1, 36), TextBox180, "1")
                If nel < 36 Then nel = 36
                TextBox256.Text = nel

            ElseIf nbar(1, 37) > 0 Then
                TextBox180.Text = nbar(1, 36)
            Else
                nel = 35
                TextBox180.Text = -1
                TextBox256.Text = nel
                nbar(1, 36) = -1
            End If
        Else
            TextBox180.Text = -1
        End If
    End Sub
    Private Sub TextBox179_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox179.TextChanged
        If nbar(1, 36) > 0 Then
            nbar(2, 36) = Val(TextBox179.Text)
            nodewarning(nbar(2, 36), TextBox179, "0")
        Else
            TextBox179.Text = nbar(2, 36)
        End If
    End Sub
    Private Sub TextBox178_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox178.TextChanged
        If nbar(1, 36) > 0 Then
            Re(36) = Val(TextBox178.Text)
        Else
            TextBox178.Text = Re(36)
        End If

    End Sub
    Private Sub TextBox177_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox177.TextChanged
        If nbar(1, 36) > 0 Then
            Area(36) = Val(TextBox177.Text)
        Else
            TextBox177.Text = Area(36)
        End If
    End Sub
    Private Sub TextBox176_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox176.TextChanged
        If nbar(1, 36) > 0 Then
            SecI(36) = Val(TextBox176.Text)
        Else
            TextBox176.Text = SecI(36)
        End If
    End Sub
    ''' <summary>
    ''' Switch for element 37, the last one in this file. Whether 37 can be cleared depends on
    ''' nbar(1, 38), the first value of element 38.
    ''' </summary>
    Private Sub TextBox185_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox185.TextChanged
        If nbar(1, 36) > 0 Then
            If Val(TextBox185.Text) > 0 Then
                nbar(1, 37) = Val(TextBox185.Text)
                nodewarning(nbar(1, 37), TextBox185, "1")
                ' The handlers here raise nel no higher than 37.
                If nel < 37 Then nel = 37
                TextBox256.Text = nel

            ElseIf nbar(1, 38) > 0 Then
                TextBox185.Text = nbar(1, 37)
            Else
                ' Clearing element 37 while element 38 is off sets nel to 36.
                nel = 36
                TextBox185.Text = -1
                TextBox256.Text = nel
                nbar(1, 37) = -1
            End If
        Else
            ' Element 36 is off, so element 37 cannot start, and the box is held at -1.
            TextBox185.Text = -1
        End If
    End Sub
    ''' <summary>
    ''' Element 37 fields become writable only after TextBox185 has stored a positive nbar(1, 37).
    ''' </summary>
    Private Sub TextBox184_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox184.TextChanged
        If nbar(1, 37) > 0 Then
            nbar(2, 37) = Val(TextBox184.Text)
            nodewarning(nbar(2, 37), TextBox184, "0")
        Else
            TextBox184.Text = nbar(2, 37)
        End If
    End Sub
    Private Sub TextBox183_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox183.TextChanged
        If nbar(1, 37) > 0 Then
            Re(37) = Val(TextBox183.Text)
        Else
            TextBox183.Text = Re(37)
        End If

    End Sub
    ''' <summary>
    ''' Area(37) follows the write-or-revert rule. While element 37 is off, the box shows the stored
    ''' Area(37) instead of what was typed.
    ''' </summary>
    Private Sub TextBox182_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox182.TextChanged
        If nbar(1, 37) > 0 Then
            Area(37) = Val(TextBox182.Text)
        Else
            TextBox182.Text = Area(37)
        End If
    End Sub

End Class
