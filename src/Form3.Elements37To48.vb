' Keeps the form's text boxes for members 37 to 48 in step with shared arrays: nbar holds two node
' entries per member, Re, Area and SecI hold per-member values, and nel holds the highest member
' index in use, which is echoed in TextBox256. Each member has five boxes, and its start-node box
' is the gate. Every other box for member k accepts input only while nbar(1, k) is positive, and
' otherwise snaps back to the stored value. Members are added in order, because the start-node box
' for k is writable only when member k-1 exists. A member can be cleared only when member k+1 does
' not exist, and clearing it lowers nel and marks the slot with -1.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form


    Private Sub TextBox181_TextChanged(sender As Object, e As EventArgs) Handles TextBox181.TextChanged
        ' SecI for member 37 is stored only while member 37 has a positive start node. Otherwise
        ' the box is overwritten with the stored value, so typing into an undefined member's box
        ' is discarded at once. Writing Text raises this handler again, but the guard still fails
        ' and the same text is written, so the nested call changes nothing further.
        If nbar(1, 37) > 0 Then SecI(37) = Val(Me.TextBox181.Text) Else Me.TextBox181.Text = SecI(37)
    End Sub

    ''' <summary>
    ''' This is the start-node box for member 38, and the only code here that creates or removes
    ''' member 38. It is gated on member 37, so defined members stay contiguous from the lowest
    ''' index upward.
    ''' </summary>
    Private Sub TextBox190_TextChanged(sender As Object, e As EventArgs) Handles TextBox190.TextChanged
        ' If member 37 is undefined, the box is forced to -1 below whatever was typed, and the
        ' stored nbar(1, 38) is left untouched.
        If nbar(1, 37) > 0 Then
            ' Val reads leading digits and returns 0 for blank or non-numeric text. So "12abc"
            ' stores 12, while clearing the box lands in the removal branch instead of storing 0.
            If Val(Me.TextBox190.Text) > 0 Then
                nbar(1, 38) = Val(Me.TextBox190.Text)
                ' Start-node boxes pass "1" to nodewarning, and the end-node boxes further down
                ' pass "0".
                nodewarning(nbar(1, 38), Me.TextBox190, "1")
                ' nel only grows on this path. With nel = 45, redefining member 38 leaves nel at
                ' 45; with nel = 37 it becomes 38.
                If nel < 38 Then nel = 38
                Me.TextBox256.Text = nel
            Else
                If nbar(1, 39) > 0 Then
                    ' Restores the previous start node for display. Removal
                    ' is refused here because member 39 still depends on member 38 being defined.
                    Me.TextBox190.Text = nbar(1, 38)
                Else
                    ' This branch is reached only when member 39 is absent, so member 38 is the
                    ' last one and the count drops by one. For example, with nel = 38 and the box
                    ' cleared, nel becomes 37 and TextBox256 shows 37.
                    nel = 37
                    ' Writing "-1" re-enters this handler before nbar(1, 38) is updated. Val gives
                    ' -1 and member 39 is still absent, so the nested call takes this same branch
                    ' and sets the same nel and -1, leaving the outcome unchanged.
                    Me.TextBox190.Text = "-1"
                    Me.TextBox256.Text = nel
                    ' Because every gate tests for a value above 0, the -1 makes all member-38
                    ' value boxes revert on edit. It also makes the member-39 start-node box force
                    ' itself back to -1.
                    nbar(1, 38) = -1
                End If
            End If
        Else
            Me.TextBox190.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' This is the end-node box for member 38. It stores whatever Val returns, including 0 or a
    ''' negative number, because only the start node is checked for positivity.
    ''' </summary>
    Private Sub TextBox189_TextChanged(sender As Object, e As EventArgs) Handles TextBox189.TextChanged
        If nbar(1, 38) > 0 Then
            nbar(2, 38) = Val(Me.TextBox189.Text)
            nodewarning(nbar(2, 38), Me.TextBox189, "0")
        Else
            ' This reverts to the stored end node, so an end node typed before the start node
            ' exists is lost.
            Me.TextBox189.Text = nbar(2, 38)
        End If
    End Sub

    Private Sub TextBox188_TextChanged(sender As Object, e As EventArgs) Handles TextBox188.TextChanged
        ' Re, Area and SecI for member 38 follow the same store-or-revert rule, keyed on nbar(1,
        ' 38) and not on the end node.
        If nbar(1, 38) > 0 Then Re(38) = Val(Me.TextBox188.Text) Else Me.TextBox188.Text = Re(38)
    End Sub

    Private Sub TextBox187_TextChanged(sender As Object, e As EventArgs) Handles TextBox187.TextChanged
        ' Area accepts any numeric text while member 38 exists, so 0 or a negative area is stored
        ' as typed.
        If nbar(1, 38) > 0 Then Area(38) = Val(Me.TextBox187.Text) Else Me.TextBox187.Text = Area(38)
    End Sub

    Private Sub TextBox186_TextChanged(sender As Object, e As EventArgs) Handles TextBox186.TextChanged
        If nbar(1, 38) > 0 Then SecI(38) = Val(Me.TextBox186.Text) Else Me.TextBox186.Text = SecI(38)
    End Sub

    ''' <summary>
    ''' Member 39 repeats the member-38 pattern one index up. Input is accepted only if member 38
    ''' exists, and clearing is refused while member 40 exists.
    ''' </summary>
    Private Sub TextBox195_TextChanged(sender As Object, e As EventArgs) Handles TextBox195.TextChanged

        If nbar(1, 38) > 0 Then
            If Val(Me.TextBox195.Text) > 0 Then
                nbar(1, 39) = Val(Me.TextBox195.Text)
                nodewarning(nbar(1, 39), Me.TextBox195, "1")
                ' For example, defining member 39 when nel = 38 raises nel to 39. Defining it when
                ' nel = 44 leaves nel at 44.
                If nel < 39 Then nel = 39
                Me.TextBox256.Text = nel
            Else
                If nbar(1, 40) > 0 Then
                    ' Member 40 is still defined, so the clear is refused and the previous start
                    ' node reappears in the box.
                    Me.TextBox195.Text = nbar(1, 39)
                Else
                    ' Clearing the last member lowers nel from 39 to 38 and marks the member-39
                    ' slot with -1.
                    nel = 38
                    Me.TextBox195.Text = "-1"
                    Me.TextBox256.Text = nel
                    nbar(1, 39) = -1
                End If
            End If
        Else
            Me.TextBox195.Text = "-1"
        End If
    End Sub

    Private Sub TextBox194_TextChanged(sender As Object, e As EventArgs) Handles TextBox194.TextChanged
        If nbar(1, 39) > 0 Then
            nbar(2, 39) = Val(Me.TextBox194.Text)
            nodewarning(nbar(2, 39), Me.TextBox194, "0")
        Else
            Me.TextBox194.Text = nbar(2, 39)
        End If
    End Sub

    Private Sub TextBox193_TextChanged(sender As Object, e As EventArgs) Handles TextBox193.TextChanged
        If nbar(1, 39) > 0 Then Re(39) = Val(Me.TextBox193.Text) Else Me.TextBox193.Text = Re(39)
    End Sub

    Private Sub TextBox192_TextChanged(sender As Object, e As EventArgs) Handles TextBox192.TextChanged
        ' Area for member 39 is writable only after TextBox195 has produced a positive start node.
        If nbar(1, 39) > 0 Then Area(39) = Val(Me.TextBox192.Text) Else Me.TextBox192.Text = Area(39)
    End Sub


    Private Sub TextBox191_TextChanged(sender As Object, e As EventArgs) Handles TextBox191.TextChanged
        If nbar(1, 39) > 0 Then SecI(39) = Val(Me.TextBox191.Text) Else Me.TextBox191.Text = SecI(39)
    End Sub

    ''' <summary>
    ''' This is the start node for member 40. It checks member 39 before accepting a value and
    ''' member 41 before allowing removal.
    ''' </summary>
    Private Sub TextBox200_TextChanged(sender As Object, e As EventArgs) Handles TextBox200.TextChanged
        If nbar(1, 39) > 0 Then
            If Val(Me.TextBox200.Text) > 0 Then
                nbar(1, 40) = Val(Me.TextBox200.Text)
                nodewarning(nbar(1, 40), Me.TextBox200, "1")
                If nel < 40 Then nel = 40
                Me.TextBox256.Text = nel
            Else
                If nbar(1, 41) > 0 Then
                    Me.TextBox200.Text = nbar(1, 40)
                Else
                    ' Suppose members 38 to 40 are defined and nel = 40. Clearing this box sets
                    ' nel to 39, writes -1 and makes the member-40 value boxes revert on edit. If
                    ' member 41 were defined, the old value would be restored instead.
                    nel = 39
                    Me.TextBox200.Text = "-1"
                    Me.TextBox256.Text = nel
                    nbar(1, 40) = -1
                End If
            End If
        Else
            Me.TextBox200.Text = "-1"
        End If

    End Sub

    ''' <summary>
    ''' The end node for member 40 is kept only once TextBox200 holds a positive start node.
    ''' </summary>
    Private Sub TextBox199_TextChanged(sender As Object, e As EventArgs) Handles TextBox199.TextChanged
        If nbar(1, 40) > 0 Then
            nbar(2, 40) = Val(Me.TextBox199.Text)
            nodewarning(nbar(2, 40), Me.TextBox199, "0")
        Else
            Me.TextBox199.Text = nbar(2, 40)
        End If
    End Sub

    Private Sub TextBox198_TextChanged(sender As Object, e As EventArgs) Handles TextBox198.TextChanged
        If nbar(1, 40) > 0 Then Re(40) = Val(Me.TextBox198.Text) Else Me.TextBox198.Text = Re(40)
    End Sub

    Private Sub TextBox197_TextChanged(sender As Object, e As EventArgs) Handles TextBox197.TextChanged
        If nbar(1, 40) > 0 Then Area(40) = Val(Me.TextBox197.Text) Else Me.TextBox197.Text = Area(40)
    End Sub

    Private Sub TextBox196_TextChanged(sender As Object, e As EventArgs) Handles TextBox196.TextChanged
        If nbar(1, 40) > 0 Then SecI(40) = Val(Me.TextBox196.Text) Else Me.TextBox196.Text = SecI(40)
    End Sub

    ''' <summary>
    ''' Member 41 follows the same rules. Only the highest defined member can be cleared, so
    ''' removing members 38 to 41 has to start at 41 and work downward.
    ''' </summary>
    Private Sub TextBox205_TextChanged(sender As Object, e As EventArgs) Handles TextBox205.TextChanged
        If nbar(1, 40) > 0 Then
            If Val(Me.TextBox205.Text) > 0 Then
                nbar(1, 41) = Val(Me.TextBox205.Text)
                nodewarning(nbar(1, 41), Me.TextBox205, "1")
                If nel < 41 Then nel = 41
                Me.TextBox256.Text = nel
            Else
                If nbar(1, 42) > 0 Then
                    Me.TextBox205.Text = nbar(1, 41)
                Else
                    ' For example, clearing member 41 when it is last drops nel from 41 to 40.
                    nel = 40
                    Me.TextBox205.Text = "-1"
                    Me.TextBox256.Text = nel
                    nbar(1, 41) = -1
                End If
            End If
        Else
            Me.TextBox205.Text = "-1"
        End If
    End Sub

    Private Sub TextBox204_TextChanged(sender As Object, e As EventArgs) Handles TextBox204.TextChanged
        If nbar(1, 41) > 0 Then
            nbar(2, 41) = Val(Me.TextBox204.Text)
            nodewarning(nbar(2, 41), Me.TextBox204, "0")
        Else
            Me.TextBox204.Text = nbar(2, 41)
        End If
    End Sub

    Private Sub TextBox203_TextChanged(sender As Object, e As EventArgs) Handles TextBox203.TextChanged
        If nbar(1, 41) > 0 Then Re(41) = Val(Me.TextBox203.Text) Else Me.TextBox203.Text = Re(41)
    End Sub

    Private Sub TextBox202_TextChanged(sender As Object, e As EventArgs) Handles TextBox202.TextChanged
        If nbar(1, 41) > 0 Then Area(41) = Val(Me.TextBox202.Text) Else Me.TextBox202.Text = Area(41)
    End Sub

    Private Sub TextBox201_TextChanged(sender As Object, e As EventArgs) Handles TextBox201.TextChanged
        If nbar(1, 41) > 0 Then SecI(41) = Val(Me.TextBox201.Text) Else Me.TextBox201.Text = SecI(41)
    End Sub

    ''' <summary>
    ''' This is the start node for member 42. It is accepted only after member 41 exists, and it can
    ''' be cleared only while member 43 is absent.
    ''' </summary>
    Private Sub TextBox210_TextChanged(sender As Object, e As EventArgs) Handles TextBox210.TextChanged
        If nbar(1, 41) > 0 Then
            If Val(Me.TextBox210.Text) > 0 Then
                nbar(1, 42) = Val(Me.TextBox210.Text)
                nodewarning(nbar(1, 42), Me.TextBox210, "1")
                If nel < 42 Then nel = 42
                Me.TextBox256.Text = nel
            Else
                If nbar(1, 43) > 0 Then
                    Me.TextBox210.Text = nbar(1, 42)
                Else
                    nel = 41
                    Me.TextBox210.Text = "-1"
                    Me.TextBox256.Text = nel
                    nbar(1, 42) = -1
                End If
            End If
        Else
            Me.TextBox210.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' End-node edits for member 42 revert to nbar(2, 42) until member 42 has a positive start
    ''' node.
    ''' </summary>
    Private Sub TextBox209_TextChanged(sender As Object, e As EventArgs) Handles TextBox209.TextChanged
        If nbar(1, 42) > 0 Then
            nbar(2, 42) = Val(Me.TextBox209.Text)
            nodewarning(nbar(2, 42), Me.TextBox209, "0")
        Else
            Me.TextBox209.Text = nbar(2, 42)
        End If
    End Sub

    Private Sub TextBox208_TextChanged(sender As Object, e As EventArgs) Handles TextBox208.TextChanged
        If nbar(1, 42) > 0 Then Re(42) = Val(Me.TextBox208.Text) Else Me.TextBox208.Text = Re(42)
    End Sub

    Private Sub TextBox207_TextChanged(sender As Object, e As EventArgs) Handles TextBox207.TextChanged
        If nbar(1, 42) > 0 Then Area(42) = Val(Me.TextBox207.Text) Else Me.TextBox207.Text = Area(42)
    End Sub

    Private Sub TextBox206_TextChanged(sender As Object, e As EventArgs) Handles TextBox206.TextChanged
        If nbar(1, 42) > 0 Then SecI(42) = Val(Me.TextBox206.Text) Else Me.TextBox206.Text = SecI(42)
    End Sub

    ''' <summary>
    ''' This is the start node for member 43, gated on member 42 and blocked from removal by member
    ''' 44.
    ''' </summary>
    Private Sub TextBox215_TextChanged(sender As Object, e As EventArgs) Handles TextBox215.TextChanged
        If nbar(1, 42) > 0 Then
            If Val(Me.TextBox215.Text) > 0 Then
                nbar(1, 43) = Val(Me.TextBox215.Text)
                nodewarning(nbar(1, 43), Me.TextBox215, "1")
                If nel < 43 Then nel = 43
                Me.TextBox256.Text = nel
            Else
                If nbar(1, 44) > 0 Then
                    Me.TextBox215.Text = nbar(1, 43)
                Else
                    ' Removing member 43 as the last member sets nel to 42, whatever value nel
                    ' held before.
                    nel = 42
                    Me.TextBox215.Text = "-1"
                    Me.TextBox256.Text = nel
                    nbar(1, 43) = -1
                End If
            End If
        Else
            Me.TextBox215.Text = "-1"
        End If

    End Sub

    Private Sub TextBox214_TextChanged(sender As Object, e As EventArgs) Handles TextBox214.TextChanged
        If nbar(1, 43) > 0 Then
            nbar(2, 43) = Val(Me.TextBox214.Text)
            nodewarning(nbar(2, 43), Me.TextBox214, "0")
        Else
            Me.TextBox214.Text = nbar(2, 43)
        End If
    End Sub

    Private Sub TextBox213_TextChanged(sender As Object, e As EventArgs) Handles TextBox213.TextChanged
        If nbar(1, 43) > 0 Then Re(43) = Val(Me.TextBox213.Text) Else Me.TextBox213.Text = Re(43)
    End Sub

    Private Sub TextBox212_TextChanged(sender As Object, e As EventArgs) Handles TextBox212.TextChanged
        If nbar(1, 43) > 0 Then Area(43) = Val(Me.TextBox212.Text) Else Me.TextBox212.Text = Area(43)
    End Sub

    Private Sub TextBox211_TextChanged(sender As Object, e As EventArgs) Handles TextBox211.TextChanged
        If nbar(1, 43) > 0 Then SecI(43) = Val(Me.TextBox211.Text) Else Me.TextBox211.Text = SecI(43)
    End Sub

    ''' <summary>
    ''' This is the start node for member 44, gated on member 43 and blocked from removal by member
    ''' 45.
    ''' </summary>
    Private Sub TextBox220_TextChanged(sender As Object, e As EventArgs) Handles TextBox220.TextChanged
        If nbar(1, 43) > 0 Then
            If Val(Me.TextBox220.Text) > 0 Then
                nbar(1, 44) = Val(Me.TextBox220.Text)
                nodewarning(nbar(1, 44), Me.TextBox220, "1")
                If nel < 44 Then nel = 44
                Me.TextBox256.Text = nel
            Else
                If nbar(1, 45) > 0 Then
                    Me.TextBox220.Text = nbar(1, 44)
                Else
                    nel = 43
                    Me.TextBox220.Text = "-1"
                    Me.TextBox256.Text = nel
                    nbar(1, 44) = -1
                End If
            End If
        Else
            Me.TextBox220.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' The end node for member 44 is stored without a range check and is passed to nodewarning with
    ''' "0".
    ''' </summary>
    Private Sub TextBox219_TextChanged(sender As Object, e As EventArgs) Handles TextBox219.TextChanged
        If nbar(1, 44) > 0 Then
            nbar(2, 44) = Val(Me.TextBox219.Text)
            nodewarning(nbar(2, 44), Me.TextBox219, "0")
        Else
            Me.TextBox219.Text = nbar(2, 44)
        End If
    End Sub

    Private Sub TextBox218_TextChanged(sender As Object, e As EventArgs) Handles TextBox218.TextChanged
        If nbar(1, 44) > 0 Then Re(44) = Val(Me.TextBox218.Text) Else Me.TextBox218.Text = Re(44)
    End Sub

    Private Sub TextBox217_TextChanged(sender As Object, e As EventArgs) Handles TextBox217.TextChanged
        If nbar(1, 44) > 0 Then Area(44) = Val(Me.TextBox217.Text) Else Me.TextBox217.Text = Area(44)
    End Sub

    Private Sub TextBox216_TextChanged(sender As Object, e As EventArgs) Handles TextBox216.TextChanged
        If nbar(1, 44) > 0 Then SecI(44) = Val(Me.TextBox216.Text) Else Me.TextBox216.Text = SecI(44)
    End Sub


    ''' <summary>
    ''' This is the start node for member 45, gated on member 44 and blocked from removal by member
    ''' 46.
    ''' </summary>
    Private Sub TextBox225_TextChanged(sender As Object, e As EventArgs) Handles TextBox225.TextChanged
        If nbar(1, 44) > 0 Then
            If Val(Me.TextBox225.Text) > 0 Then
                nbar(1, 45) = Val(Me.TextBox225.Text)
                nodewarning(nbar(1, 45), Me.TextBox225, "1")
                If nel < 45 Then nel = 45
                Me.TextBox256.Text = nel
            Else
                If nbar(1, 46) > 0 Then
                    Me.TextBox225.Text = nbar(1, 45)
                Else
                    ' For example, with members up to 45 defined and nel = 45, clearing this box
                    ' gives nel = 44 and TextBox256 shows 44.
                    nel = 44
                    Me.TextBox225.Text = "-1"
                    Me.TextBox256.Text = nel
                    nbar(1, 45) = -1
                End If
            End If
        Else
            Me.TextBox225.Text = "-1"
        End If
    End Sub

    Private Sub TextBox224_TextChanged(sender As Object, e As EventArgs) Handles TextBox224.TextChanged
        If nbar(1, 45) > 0 Then
            nbar(2, 45) = Val(Me.TextBox224.Text)
            nodewarning(nbar(2, 45), Me.TextBox224, "0")
        Else
            Me.TextBox224.Text = nbar(2, 45)
        End If
    End Sub

    Private Sub TextBox223_TextChanged(sender As Object, e As EventArgs) Handles TextBox223.TextChanged
        If nbar(1, 45) > 0 Then Re(45) = Val(Me.TextBox223.Text) Else Me.TextBox223.Text = Re(45)
    End Sub

    Private Sub TextBox222_TextChanged(sender As Object, e As EventArgs) Handles TextBox222.TextChanged
        If nbar(1, 45) > 0 Then Area(45) = Val(Me.TextBox222.Text) Else Me.TextBox222.Text = Area(45)
    End Sub

    Private Sub TextBox221_TextChanged(sender As Object, e As EventArgs) Handles TextBox221.TextChanged
        If nbar(1, 45) > 0 Then SecI(45) = Val(Me.TextBox221.Text) Else Me.TextBox221.Text = SecI(45)
    End Sub

    ''' <summary>
    ''' This is the start node for member 46, gated on member 45 and blocked from removal by member
    ''' 47.
    ''' </summary>
    Private Sub TextBox230_TextChanged(sender As Object, e As EventArgs) Handles TextBox230.TextChanged
        If nbar(1, 45) > 0 Then
            If Val(Me.TextBox230.Text) > 0 Then
                nbar(1, 46) = Val(Me.TextBox230.Text)
                nodewarning(nbar(1, 46), Me.TextBox230, "1")
                If nel < 46 Then nel = 46
                Me.TextBox256.Text = nel
            Else
                If nbar(1, 47) > 0 Then
                    Me.TextBox230.Text = nbar(1, 46)
                Else
                    nel = 45
                    Me.TextBox230.Text = "-1"
                    Me.TextBox256.Text = nel
                    nbar(1, 46) = -1
                End If
            End If
        Else
            Me.TextBox230.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' Edits to member 46's end node are discarded while member 46 is undefined.
    ''' </summary>
    Private Sub TextBox229_TextChanged(sender As Object, e As EventArgs) Handles TextBox229.TextChanged
        If nbar(1, 46) > 0 Then
            nbar(2, 46) = Val(Me.TextBox229.Text)
            nodewarning(nbar(2, 46), Me.TextBox229, "0")
        Else
            Me.TextBox229.Text = nbar(2, 46)
        End If
    End Sub

    Private Sub TextBox228_TextChanged(sender As Object, e As EventArgs) Handles TextBox228.TextChanged
        If nbar(1, 46) > 0 Then Re(46) = Val(Me.TextBox228.Text) Else Me.TextBox228.Text = Re(46)
    End Sub

    Private Sub TextBox227_TextChanged(sender As Object, e As EventArgs) Handles TextBox227.TextChanged
        If nbar(1, 46) > 0 Then Area(46) = Val(Me.TextBox227.Text) Else Me.TextBox227.Text = Area(46)
    End Sub

    Private Sub TextBox226_TextChanged(sender As Object, e As EventArgs) Handles TextBox226.TextChanged
        If nbar(1, 46) > 0 Then SecI(46) = Val(Me.TextBox226.Text) Else Me.TextBox226.Text = SecI(46)
    End Sub

    ''' <summary>
    ''' This is the start node for member 47, gated on member 46 and blocked from removal by member
    ''' 48.
    ''' </summary>
    Private Sub TextBox235_TextChanged(sender As Object, e As EventArgs) Handles TextBox235.TextChanged
        If nbar(1, 46) > 0 Then
            If Val(Me.TextBox235.Text) > 0 Then
                nbar(1, 47) = Val(Me.TextBox235.Text)
                nodewarning(nbar(1, 47), Me.TextBox235, "1")
                If nel < 47 Then nel = 47
                Me.TextBox256.Text = nel
            Else
                If nbar(1, 48) > 0 Then
                    Me.TextBox235.Text = nbar(1, 47)
                Else
                    nel = 46
                    Me.TextBox235.Text = "-1"
                    Me.TextBox256.Text = nel
                    nbar(1, 47) = -1
                End If
            End If
        Else
            Me.TextBox235.Text = "-1"
        End If
    End Sub

    ''' <summary>
    ''' The end node for member 47 is accepted only while nbar(1, 47) is positive.
    ''' </summary>
    Private Sub TextBox234_TextChanged(sender As Object, e As EventArgs) Handles TextBox234.TextChanged
        If nbar(1, 47) > 0 Then
            nbar(2, 47) = Val(Me.TextBox234.Text)
            nodewarning(nbar(2, 47), Me.TextBox234, "0")
        Else
            Me.TextBox234.Text = nbar(2, 47)
        End If
    End Sub

    Private Sub TextBox233_TextChanged(sender As Object, e As EventArgs) Handles TextBox233.TextChanged
        ' Re for member 47 follows the same store-or-revert rule as every other value box.
        If nbar(1, 47) > 0 Then Re(47) = Val(Me.TextBox233.Text) Else Me.TextBox233.Text = Re(47)
    End Sub

    Private Sub TextBox232_TextChanged(sender As Object, e As EventArgs) Handles TextBox232.TextChanged
        If nbar(1, 47) > 0 Then Area(47) = Val(Me.TextBox232.Text) Else Me.TextBox232.Text = Area(47)
    End Sub

    Private Sub TextBox231_TextChanged(sender As Object, e As EventArgs) Handles TextBox231.TextChanged
        If nbar(1, 47) > 0 Then SecI(47) = Val(Me.TextBox231.Text) Else Me.TextBox231.Text = SecI(47)
    End Sub

    ''' <summary>
    ''' This is the start node for member 48, gated on member 47. Its removal check reads nbar(1,
    ''' 49), so a defined member 49 blocks clearing here, just as each later member blocks its
    ''' predecessor.
    ''' </summary>
    Private Sub TextBox240_TextChanged(sender As Object, e As EventArgs) Handles TextBox240.TextChanged
        If nbar(1, 47) > 0 Then
            If Val(Me.TextBox240.Text) > 0 Then
                nbar(1, 48) = Val(Me.TextBox240.Text)
                nodewarning(nbar(1, 48), Me.TextBox240, "1")
                If nel < 48 Then nel = 48
                Me.TextBox256.Text = nel
            Else
                If nbar(1, 49) > 0 Then
                    Me.TextBox240.Text = nbar(1, 48)
                Else
                    ' This branch runs only when member 49 is absent, so nel drops from 48 to 47.
                    nel = 47
                    Me.TextBox240.Text = "-1"
                    Me.TextBox256.Text = nel
                    nbar(1, 48) = -1
                End If
            End If
        Else
            ' While member 47 is undefined, this box is pinned to -1 and member 48 cannot be
            ' created.
            Me.TextBox240.Text = "-1"
        End If
    End Sub

End Class
