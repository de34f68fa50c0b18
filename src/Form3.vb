' Edits the data of a chain of elements kept in shared arrays. Each row of text boxes writes one
' element's two nbar node entries and its Re, Area and SecI values, and TextBox256 shows the
' element count nel. Element i can take a start node only once element i-1 has one, and it can be
' cleared only while element i+1 has none, so the defined elements form an unbroken run from
' element 1 and nel marks its end. Node entries are checked against node by nodewarning, which
' resets a bad box and so runs that box's handler again. From element 2 on, boxes of undefined
' elements snap back to the stored values.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox238 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox239 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox240 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents TextBox241 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox242 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox243 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox244 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox245 As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents TextBox246 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox247 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox248 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox249 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox250 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents TextBox251 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox252 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox253 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox254 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox255 As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    ''' <summary>
    ''' Shows nel. Each start-node handler rewrites it whenever it accepts or clears a start node.
    ''' </summary>
    Friend WithEvents TextBox256 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Places this form 90 pixels above and 100 pixels to the right of Form1's current
        ' position.
        Me.Top = Form1.Top - 90
        Me.Left = Form1.Left + 100
    End Sub
    ''' <summary>
    ''' A new Form3 would copy its designer texts into the arrays, so closing only hides this one.
    ''' </summary>
    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only a close by the user becomes a hide. Closes for any other reason, such as
        ' application shutdown, go through.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
    ''' <summary>
    ''' Rejects a node number above node by showing an error with both values and writing s into the
    ''' box. Setting t.Text raises that box's TextChanged, so its handler stores Val(s) over the bad
    ''' value. For example, with node = 6, typing 9 into TextBox4 first sets nbar(2,1) = 9, and the
    ''' reset to "0" then sets it back to 0. Zero and negative n are not checked.
    ''' </summary>
    Private Sub nodewarning(ByRef n As Integer, ByRef t As TextBox, ByVal s As String)
        If n > node Then
            MsgBox("No such a node number!" & node & ", n=" & n, MsgBoxStyle.Critical, "Error of specification of node")
            t.Text = s
        End If
    End Sub
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' Element 1's row has no else branch. While nbar(1,1) is not positive, typed text stays in
        ' the box but is not stored.
        If nbar(1, 1) > 0 Then
            nbar(2, 1) = Val(TextBox4.Text)
            Call nodewarning(nbar(2, 1), TextBox4, "0")
        End If

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' Val reads the leading number of the text, so non-numeric input is stored as 0.
        If nbar(1, 1) > 0 Then Re(1) = Val(TextBox3.Text)
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If nbar(1, 1) > 0 Then Area(1) = Val(TextBox2.Text)
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If nbar(1, 1) > 0 Then SecI(1) = Val(TextBox1.Text)
    End Sub

    ''' <summary>
    ''' Start node of element 2. A positive entry defines the element and raises nel to at least 2;
    ''' nel is not lowered if later elements already exist. A non-positive entry clears the element
    ''' only when element 3 is undefined. Otherwise the stored number is written back, so an element
    ''' in the middle of the run can't be removed.
    ''' </summary>
    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        If nbar(1, 1) > 0 Then
            If Val(TextBox10.Text) > 0 Then
                nbar(1, 2) = Val(TextBox10.Text)
                ' An out-of-range start node is reset to "1", which runs this handler again and
                ' stores 1.
                Call nodewarning(nbar(1, 2), TextBox10, "1")
                If nel < 2 Then nel = 2
                TextBox256.Text = nel
            ElseIf nbar(1, 3) > 0 Then
                TextBox10.Text = nbar(1, 2)
            Else
                ' Clearing element 2 leaves element 1 as the last one, and -1 marks the slot as
                ' empty. For example, with elements 1 and 2 defined, typing 0 here gives nel = 1.
                nel = 1
                TextBox10.Text = "-1"
                TextBox256.Text = nel
                nbar(1, 2) = -1
            End If
        Else
            ' Element 1 has no start node, so element 2 can't start and the box is held at -1.
            TextBox10.Text = "-1"
        End If

    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        ' End node of element 2, accepted only after the element has a start node. Otherwise the
        ' box is rewritten with the stored nbar(2,2), undoing the edit.
        If nbar(1, 2) > 0 Then
            nbar(2, 2) = Val(TextBox9.Text)
            Call nodewarning(nbar(2, 2), TextBox9, "0")
        Else
            TextBox9.Text = nbar(2, 2)
        End If

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        ' Same guard as the end node: without a start node for element 2, the typed text is
        ' replaced by Re(2).
        If nbar(1, 2) > 0 Then
            Re(2) = Val(TextBox8.Text)
        Else
            TextBox8.Text = Re(2)
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        If nbar(1, 2) > 0 Then
            Area(2) = Val(TextBox7.Text)
        Else
            TextBox7.Text = Area(2)
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        If nbar(1, 2) > 0 Then
            SecI(2) = Val(TextBox6.Text)
        Else
            TextBox6.Text = SecI(2)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as TextBox10, moved one element on. It needs element 2 to exist, raises nel to
    ''' at least 3, and clears only when element 4 is undefined.
    ''' </summary>
    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        If nbar(1, 2) > 0 Then
            If Val(TextBox15.Text) > 0 Then
                nbar(1, 3) = Val(TextBox15.Text)
                Call nodewarning(nbar(1, 3), TextBox15, "1")
                If nel < 3 Then nel = 3
                TextBox256.Text = nel
            ElseIf nbar(1, 4) > 0 Then
                TextBox15.Text = nbar(1, 3)
            Else
                ' For example, with elements 1 to 3 defined, typing 0 here sets nel = 2 and marks
                ' nbar(1,3) as -1.
                nel = 2
                TextBox15.Text = "-1"
                TextBox256.Text = nel
                nbar(1, 3) = -1
            End If
        Else
            TextBox15.Text = "-1"
        End If

    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        ' With element 3 undefined, its end node, Re, Area and SecI boxes all revert to the stored
        ' values.
        If nbar(1, 3) > 0 Then
            nbar(2, 3) = Val(TextBox14.Text)
            Call nodewarning(nbar(2, 3), TextBox14, "0")
        Else
            TextBox14.Text = nbar(2, 3)
        End If
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        If nbar(1, 3) > 0 Then
            Re(3) = Val(TextBox13.Text)
        Else
            TextBox13.Text = Re(3)
        End If
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        If nbar(1, 3) > 0 Then
            Area(3) = Val(TextBox12.Text)
        Else
            TextBox12.Text = Area(3)
        End If
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        If nbar(1, 3) > 0 Then
            SecI(3) = Val(TextBox11.Text)
        Else
            TextBox11.Text = SecI(3)
        End If
    End Sub

    ''' <summary>
    ''' Start node of element 4. Its positive branch raises nel to 4, and clearing is refused while
    ''' element 5 has a start node.
    ''' </summary>
    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        If nbar(1, 3) > 0 Then
            If Val(TextBox20.Text) > 0 Then
                nbar(1, 4) = Val(TextBox20.Text)
                Call nodewarning(nbar(1, 4), TextBox20, "1")
                If nel < 4 Then nel = 4
                TextBox256.Text = nel
            ElseIf nbar(1, 5) > 0 Then
                TextBox20.Text = nbar(1, 4)
            Else
                ' Elements can only be cleared from the end of the run, so nel drops by exactly
                ' one here, from 4 to 3.
                nel = 3
                TextBox20.Text = "-1"
                TextBox256.Text = nel
                nbar(1, 4) = -1
            End If
        Else
            TextBox20.Text = "-1"
        End If
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        ' Same end-node rule as for elements 2 and 3, applied to nbar(2,4).
        If nbar(1, 4) > 0 Then
            nbar(2, 4) = Val(TextBox19.Text)
            Call nodewarning(nbar(2, 4), TextBox19, "0")
        Else
            TextBox19.Text = nbar(2, 4)
        End If
    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        If nbar(1, 4) > 0 Then
            Re(4) = Val(TextBox18.Text)
        Else
            TextBox18.Text = Re(4)
        End If
    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        If nbar(1, 4) > 0 Then
            Area(4) = Val(TextBox17.Text)
        Else
            TextBox17.Text = Area(4)
        End If
    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        If nbar(1, 4) > 0 Then
            SecI(4) = Val(TextBox16.Text)
        Else
            TextBox16.Text = SecI(4)
        End If
    End Sub

    ''' <summary>
    ''' Start node of element 5. It depends on element 4 and is blocked from clearing by element 6.
    ''' </summary>
    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        If nbar(1, 4) > 0 Then
            If Val(TextBox25.Text) > 0 Then
                nbar(1, 5) = Val(TextBox25.Text)
                Call nodewarning(nbar(1, 5), TextBox25, "1")
                If nel < 5 Then nel = 5
                TextBox256.Text = nel
            ElseIf nbar(1, 6) > 0 Then
                TextBox25.Text = nbar(1, 5)
            Else
                ' Clearing element 5 leaves nel = 4 and stores -1 in nbar(1,5).
                nel = 4
                TextBox25.Text = "-1"
                TextBox256.Text = nel
                nbar(1, 5) = -1
            End If
        Else
            TextBox25.Text = "-1"
        End If

    End Sub

    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        ' An end node above node is reset to "0", and this handler runs again and stores 0.
        If nbar(1, 5) > 0 Then
            nbar(2, 5) = Val(TextBox24.Text)
            Call nodewarning(nbar(2, 5), TextBox24, "0")
        Else
            TextBox24.Text = nbar(2, 5)
        End If
    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        If nbar(1, 5) > 0 Then
            Re(5) = Val(TextBox23.Text)
        Else
            TextBox23.Text = Re(5)
        End If
    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        If nbar(1, 5) > 0 Then
            Area(5) = Val(TextBox22.Text)
        Else
            TextBox22.Text = Area(5)
        End If
    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        If nbar(1, 5) > 0 Then
            SecI(5) = Val(TextBox21.Text)
        Else
            TextBox21.Text = SecI(5)
        End If
    End Sub

    ''' <summary>
    ''' Start node of element 6. The check on nbar(1,7) keeps element 6 from being cleared while
    ''' element 7 exists.
    ''' </summary>
    Private Sub TextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged
        If nbar(1, 5) > 0 Then
            If Val(TextBox30.Text) > 0 Then
                nbar(1, 6) = Val(TextBox30.Text)
                Call nodewarning(nbar(1, 6), TextBox30, "1")
                If nel < 6 Then nel = 6
                TextBox256.Text = nel
            ElseIf nbar(1, 7) > 0 Then
                TextBox30.Text = nbar(1, 6)
            Else
                ' For example, with elements 1 to 6 defined and nbar(1,7) not positive, typing 0
                ' gives nel = 5.
                nel = 5
                TextBox30.Text = "-1"
                TextBox256.Text = nel
                nbar(1, 6) = -1
            End If
        Else
            TextBox30.Text = "-1"
        End If

    End Sub

    Private Sub TextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged
        ' The end node of element 6 is stored only after its start node has been accepted in
        ' TextBox30.
        If nbar(1, 6) > 0 Then
            nbar(2, 6) = Val(TextBox29.Text)
            Call nodewarning(nbar(2, 6), TextBox29, "0")
        Else
            TextBox29.Text = nbar(2, 6)
        End If
    End Sub

    ''' <summary>
    ''' Re(6) is stored only while element 6 has a start node. Otherwise the stored Re(6) is written
    ''' back to the box.
    ''' </summary>
    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        If nbar(1, 6) > 0 Then
            Re(6) = Val(TextBox28.Text)
        Else
            TextBox28.Text = Re(6)
        End If
    End Sub

End Class
