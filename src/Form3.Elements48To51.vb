' Event handlers that tie the input rows for bars 48 to 51 to the shared arrays nbar, Re, Area and
' SecI and to the bar count nel, which is shown in TextBox256. A bar's row is live only while its
' first node nbar(1, k) is positive; otherwise each handler writes the stored value back into its
' box, so any edit is undone. Typing a positive first node for the next bar opens that bar and
' raises nel. Typing zero closes the column at that point, but only when the following bar is not
' yet open.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub TextBox239_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox239.TextChanged
        ' The second node and section values of bar 48 are kept only once bar 48 has a positive
        ' first node; Val turns an empty or non-numeric box into 0.
        If nbar(1, 48) > 0 Then
            nbar(2, 48) = Val(TextBox239.Text)
            ' nodewarning gets the stored node, its box and the flag "0", which every second-node
            ' box passes, while first-node boxes pass "1".
            nodewarning(nbar(2, 48), TextBox239, "0")

        Else 'no more bars to the left
            ' Writing Text here raises TextChanged again, but the re-raised event takes this same
            ' branch because nbar(1, 48) has not changed, so the box just shows the stored value.
            TextBox239.Text = nbar(2, 48)
        End If
    End Sub

    Private Sub TextBox238_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox238.TextChanged
        If nbar(1, 48) > 0 Then
            Re(48) = Val(TextBox238.Text)
        Else
            TextBox238.Text = Re(48)
        End If
    End Sub

    Private Sub TextBox237_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox237.TextChanged
        If nbar(1, 48) > 0 Then
            Area(48) = Val(TextBox237.Text)
        Else
            TextBox237.Text = Area(48)
        End If
    End Sub

    Private Sub TextBox236_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox236.TextChanged
        If nbar(1, 48) > 0 Then
            SecI(48) = Val(TextBox236.Text)
        Else
            TextBox236.Text = SecI(48)
        End If
    End Sub

    ''' <summary>
    ''' The first node of bar 49 can be set only while bar 48 is open, so bars are added one after
    ''' another without gaps.
    ''' </summary>
    Private Sub TextBox245_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox245.TextChanged
        If nbar(1, 48) > 0 Then
            If Val(TextBox245.Text) > 0 Then
                nbar(1, 49) = Val(TextBox245.Text)
                nodewarning(nbar(1, 49), TextBox245, "1")
                ' nel only grows here: with nel at 47, typing 5 stores nbar(1, 49) = 5 and sets
                ' nel to 49, but with nel already at 50 it stays 50.
                If nel < 49 Then nel = 49
                TextBox256.Text = nel
            Else 'click on node 0 (no node)
                ' A zero or empty entry may close the column at bar 49 only if bar 50 is not open;
                ' while bar 50 is open the old value is restored instead, which keeps the open
                ' bars contiguous.
                If nbar(1, 50) > 0 Then
                    ' Restoring a positive value re-raises TextChanged, which then takes the
                    ' positive branch, stores the same node again and calls nodewarning.
                    TextBox245.Text = nbar(1, 49) 'no changes allowed
                Else 'no more bars
                    ' Trace: with bar 50 unopened, typing 0 gives nel = 48 and nbar(1, 49) = -1;
                    ' every bar 49 box then fails its nbar(1, 49) > 0 test and reverts, and
                    ' TextBox250 is forced to "-1".
                    nel = 48
                    TextBox245.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 49) = -1 'flag end of bar column
                End If
            End If
        Else
            ' While bar 48 itself is closed, bar 49 cannot be started, so the box is pinned to the
            ' end marker.
            TextBox245.Text = "-1"
        End If
    End Sub

    Private Sub TextBox244_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox244.TextChanged
        If nbar(1, 49) > 0 Then
            nbar(2, 49) = Val(TextBox244.Text)
            nodewarning(nbar(2, 49), TextBox244, "0")
        Else
            TextBox244.Text = nbar(2, 49)
        End If
    End Sub

    Private Sub TextBox243_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox243.TextChanged
        If nbar(1, 49) > 0 Then
            Re(49) = Val(TextBox243.Text)
        Else
            TextBox243.Text = Re(49)
        End If
    End Sub

    Private Sub TextBox242_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox242.TextChanged
        If nbar(1, 49) > 0 Then
            Area(49) = Val(TextBox242.Text)
        Else
            TextBox242.Text = Area(49)
        End If
    End Sub

    Private Sub TextBox241_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox241.TextChanged
        If nbar(1, 49) > 0 Then
            SecI(49) = Val(TextBox241.Text)
        Else
            TextBox241.Text = SecI(49) 'no changes allowed
        End If
    End Sub

    ''' <summary>
    ''' Same rules as TextBox245, one bar further on: this box opens bar 50 and needs bar 49 to be
    ''' open.
    ''' </summary>
    Private Sub TextBox250_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox250.TextChanged
        If nbar(1, 49) > 0 Then
            If Val(TextBox250.Text) > 0 Then
                nbar(1, 50) = Val(TextBox250.Text)
                nodewarning(nbar(1, 50), TextBox250, "1")
                If nel < 50 Then nel = 50
                TextBox256.Text = nel
            Else 'click on node 0 (no node)
                If nbar(1, 51) > 0 Then
                    TextBox250.Text = nbar(1, 50) 'no changes allowed
                Else 'no more bars
                    ' Closing at bar 50 sets nel to 49, so bars 50 and 51 drop out of the count.
                    nel = 49
                    TextBox250.Text = "-1"
                    TextBox256.Text = nel
                    nbar(1, 50) = -1  'flag end of bar column
                End If
            End If
        Else
            TextBox250.Text = "-1"
        End If
    End Sub

    Private Sub TextBox249_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox249.TextChanged
        If nbar(1, 50) > 0 Then
            nbar(2, 50) = Val(TextBox249.Text)
            nodewarning(nbar(2, 50), TextBox249, "0")
        Else
            TextBox249.Text = nbar(2, 50)
        End If
    End Sub

    Private Sub TextBox248_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox248.TextChanged
        If nbar(1, 50) > 0 Then
            Re(50) = Val(TextBox248.Text)
        Else
            TextBox248.Text = Re(50)
        End If
    End Sub

    Private Sub TextBox247_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox247.TextChanged
        If nbar(1, 50) > 0 Then
            Area(50) = Val(TextBox247.Text)
        Else
            TextBox247.Text = Area(50)
        End If
    End Sub

    Private Sub TextBox246_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox246.TextChanged
        If nbar(1, 50) > 0 Then
            SecI(50) = Val(TextBox246.Text)
        Else
            TextBox246.Text = SecI(50) 'no changes allowed
        End If
    End Sub

    ''' <summary>
    ''' Bar 51 is the last row handled here, so unlike the earlier first-node boxes, no following
    ''' bar is checked before closing.
    ''' </summary>
    Private Sub TextBox255_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox255.TextChanged
        If nbar(1, 50) > 0 Then
            If Val(TextBox255.Text) > 0 Then

                nbar(1, 51) = Val(TextBox255.Text)
                nodewarning(nbar(1, 51), TextBox255, "1")
                If nel < 51 Then nel = 51
                TextBox256.Text = nel
            Else 'click on node 0 (no node)
                ' A zero or empty entry always closes the column here, setting nel to 50 and
                ' marking nbar(1, 51) as -1.
                nel = 50
                TextBox255.Text = "-1"
                TextBox256.Text = nel
                nbar(1, 51) = -1 'flag end of column
            End If
        Else
            TextBox255.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' The bar 51 fields use the same gate as the other bars, keyed on nbar(1, 51).
    ''' </summary>
    Private Sub TextBox254_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox254.TextChanged
        If nbar(1, 51) > 0 Then
            nbar(2, 51) = Val(TextBox254.Text)
            nodewarning(nbar(2, 51), TextBox254, "0")
        Else
            TextBox254.Text = nbar(2, 51)
        End If
    End Sub

    Private Sub TextBox253_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox253.TextChanged
        If nbar(1, 51) > 0 Then
            Re(51) = Val(TextBox253.Text)
        Else
            TextBox253.Text = Re(51)
        End If
    End Sub

    Private Sub TextBox252_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox252.TextChanged
        If nbar(1, 51) > 0 Then
            Area(51) = Val(TextBox252.Text)
        Else
            TextBox252.Text = Area(51)
        End If
    End Sub

    Private Sub TextBox251_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox251.TextChanged
        If nbar(1, 51) > 0 Then
            SecI(51) = Val(TextBox251.Text)
        Else
            TextBox251.Text = SecI(51)
        End If
    End Sub

End Class
