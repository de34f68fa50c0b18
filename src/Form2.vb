Public Class Form2
    Dim aFont As New Font("Arial", 9, FontStyle.Bold)
    Dim blackPen As New Pen(Color.Black, 3)
    Dim bluePen As New Pen(Color.Blue, 3)
    Dim redPen As New Pen(Color.Red, 3)
    ''' <summary>
    ''' The bounds and ratio are shared by xc and zc, and every paint handler recomputes them before
    ''' drawing. MagF is the on-screen length in pixels of the largest displacement.
    ''' </summary>
    Dim xmin, xmax, zmin, zmax, ratio, MagF As Double
    '
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'This Form is to show resultant figures of displacements, stress, axial force.
        'Resultantes are re-displayed if form page is changed from the other forms
        Me.Left = Form1.Left + 50 ' Form1 is startup form, so referred by name
        Me.Top = Form1.Top + 100
        ToolTip1.ToolTipTitle = "Hint from Truss-P:"

        PictureBox1.Visible = True
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        ' The designer places the three pictures at different spots, so the two hidden ones are
        ' stacked exactly over PictureBox1. The buttons then switch views by visibility alone.
        PictureBox2.Left = PictureBox1.Left
        PictureBox2.Top = PictureBox1.Top
        PictureBox3.Left = PictureBox1.Left
        PictureBox3.Top = PictureBox1.Top
        Dim i As Integer
        Dim jj As Integer = 0
        For i = 1 To nn
            If mfixed(i) <> 0 Then
                jj += 1
            End If
        Next i
        ' Gives restraints + members - 2 * nodes, since the -3 and +3 cancel. For example, a
        ' triangle with 3 nodes, 3 members and 3 restraints gives 3 + 3 - 6 = 0.
        jj = jj - 3 + nel + 3 - 2 * node
        TextBox2.Text = CType(jj, String)
        'reset factor tp show displaced shape
        MagF = 10
        Label5.Visible = True
        NumericUpDown1.Visible = True
    End Sub
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        MagF = NumericUpDown1.Value
        'refresh the results
        PictureBox1.Visible = False
        PictureBox1.Visible = True
    End Sub
    Private Sub Form2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Legend strokes in form coordinates, beside Label1 to Label3, in the same pens used for
        ' members.
        e.Graphics.DrawLine(bluePen, 800, 434, 870, 434)
        e.Graphics.DrawLine(blackPen, 800, 457, 870, 457)
        e.Graphics.DrawLine(redPen, 800, 480, 870, 480)
        'parameters in the window
    End Sub
    'For displaced sahpe, applied and reaction forces
    Private Function xc(ByVal xx As Double) As Single 'modification of x coordinate
        ' Puts the middle of the node bounding box at the picture centre. For example, with
        ' xmin=0, xmax=10 and ratio=46, x=10 maps to (10-5)*46+260 = 490. Both pictures share
        ' PictureBox1's size, since all three are 520x360.
        Return CSng((xx - (xmax + xmin) / 2) * ratio) + PictureBox1.Width / 2.0F
    End Function
    Private Function zc(ByVal zz As Double) As Single 'modification of z coordinate
        ' Screen y grows downward, so a larger z is drawn lower.
        Return CSng((zz - (zmax + zmin) / 2) * ratio) + PictureBox1.Height / 2.0F
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PictureBox1.Visible = True
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        Label5.Visible = True
        NumericUpDown1.Visible = True
        'Display statement with position of the cursor
        TextBox1.SelectionStart = TextBox1.Text.Length
        TextBox1.ScrollToCaret()
        TextBox1.SelectionStart = tposdisp
        TextBox1.ScrollToCaret()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PictureBox1.Visible = False
        PictureBox2.Visible = True
        PictureBox3.Visible = False
        Label5.Visible = False
        NumericUpDown1.Visible = False
        'Display statement with position of the cursor
        TextBox1.SelectionStart = TextBox1.Text.Length
        TextBox1.ScrollToCaret()
        TextBox1.SelectionStart = tposstress
        TextBox1.ScrollToCaret()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        PictureBox1.Visible = False
        PictureBox2.Visible = False
        PictureBox3.Visible = True
        Label5.Visible = False
        NumericUpDown1.Visible = False
        'Display statement with position of the cursor
        TextBox1.SelectionStart = TextBox1.Text.Length
        TextBox1.ScrollToCaret()
        TextBox1.SelectionStart = tposstress
        TextBox1.ScrollToCaret()
    End Sub

    Private Sub Button4_Click(sender As System.Object, e As System.EventArgs) Handles Button4.Click
        PictureBox1.Visible = True
        PictureBox2.Visible = False
        PictureBox3.Visible = False
        Label5.Visible = False
        NumericUpDown1.Visible = False
        'Display statement with position of the cursor
        TextBox1.SelectionStart = TextBox1.Text.Length
        TextBox1.ScrollToCaret()
        TextBox1.SelectionStart = tposforce
        TextBox1.ScrollToCaret()
    End Sub

    '-------------------------------
    'Picture for displacements with reaction (applied) forces
    '-------------------------------
    Private Sub PictureBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint
        Dim kk, i, j As Integer
        Dim ww, hh, mag1, mag2, magF2, maxF As Double
        ' These sentinels assume every coordinate lies within plus or minus 100000.
        xmin = 100000
        xmax = -100000
        zmin = 100000
        zmax = -100000
        For kk = 1 To node
            If xmin > x(1, kk) Then
                xmin = x(1, kk)
            End If
            If xmax < x(1, kk) Then
                xmax = x(1, kk)
            End If
            If zmin > x(2, kk) Then
                zmin = x(2, kk)
            End If
            If zmax < x(2, kk) Then
                zmax = x(2, kk)
            End If
        Next kk
        ' A 60-pixel margin leaves 30 on each side. If all nodes share one x, the Double division
        ' gives Infinity and the z ratio is chosen instead.
        ww = (PictureBox1.Width - 60) / (xmax - xmin)
        hh = (PictureBox1.Height - 60) / (zmax - zmin)
        If ww < hh Then
            ratio = ww
        Else
            ratio = hh
        End If
        'Modification factor for axial displacements
        If Dpreview = False Then
            mag1 = 0
            maxF = 0
            For i = 1 To nn
                If mag1 < Math.Abs(f(i) / ee) Then
                    mag1 = Math.Abs(f(i) / ee)
                End If
                If maxF < Math.Abs(force(i)) Then
                    maxF = Math.Abs(force(i))
                End If
            Next i
            ' Scales the largest |f/ee| to MagF pixels. For example, 0.002 with MagF=10 gives
            ' mag2=5000. When no node moves, mag2 stays 0.
            If mag1 > 0 Then mag2 = MagF / mag1
            ' The scale comes from force(), but the arrows drawn below use fr().
            magF2 = 40 / maxF 'display length of reaction force is 40 dots in case of 100% applied force
        End If
        e.Graphics.Clear(Color.LightBlue)
        If Dpreview = True Then
            'if displacement analysis is not yet carried out
            e.Graphics.DrawString("Preview of nodes, elements and essential boundary conditions:", aFont, Brushes.Black, 0, 0)
            If nel = 1 Then
                e.Graphics.DrawString("No element is specified, yet!!!", aFont, Brushes.Black, 100, 100)
            End If
        Else
            ' The title shows the spinner value.
            e.Graphics.DrawString("Displacements (" & CType(MagF, Integer) & "-times exaggerated) and Applied (reaction) forces:", aFont, Brushes.Black, 0, 0)
        End If
        For kk = 1 To nel 'Displaying initial members
            e.Graphics.DrawLine(Pens.Black, xc(x(1, nbar(1, kk))), zc(x(2, nbar(1, kk))), xc(x(1, nbar(2, kk))), zc(x(2, nbar(2, kk))))
        Next kk
        If Dpreview = False Then
            'Displaying displaced shapes of all the members by exaggerating with "mag2" factor
            For kk = 1 To nel
                ' Node n has its x DOF at 2n-1 and its z DOF at 2n. For example, node 3 uses 5 and
                ' 6.
                i = 2 * nbar(1, kk) - 1
                j = 2 * nbar(2, kk) - 1
                If Tension(kk) > 0 Then 'tension member
                    ' The offsets are in pixels and are not multiplied by ratio, so the
                    ' exaggeration does not depend on the model scale.
                    e.Graphics.DrawLine(bluePen, xc(x(1, nbar(1, kk))) + CType(mag2 * f(i) / ee, Single), zc(x(2, nbar(1, kk))) + CType(mag2 * f(i + 1) / ee, Single), xc(x(1, nbar(2, kk))) + CType(mag2 * f(j) / ee, Single), zc(x(2, nbar(2, kk))) + CType(mag2 * f(j + 1) / ee, Single))
                ElseIf buckle(kk) = 0 Then 'compression, but not buckled
                    e.Graphics.DrawLine(blackPen, xc(x(1, nbar(1, kk))) + CType(mag2 * f(i) / ee, Single), zc(x(2, nbar(1, kk))) + CType(mag2 * f(i + 1) / ee, Single), xc(x(1, nbar(2, kk))) + CType(mag2 * f(j) / ee, Single), zc(x(2, nbar(2, kk))) + CType(mag2 * f(j + 1) / ee, Single))
                Else 'compression member and buckled
                    e.Graphics.DrawLine(redPen, xc(x(1, nbar(1, kk))) + CType(mag2 * f(i) / ee, Single), zc(x(2, nbar(1, kk))) + CType(mag2 * f(i + 1) / ee, Single), xc(x(1, nbar(2, kk))) + CType(mag2 * f(j) / ee, Single), zc(x(2, nbar(2, kk))) + CType(mag2 * f(j + 1) / ee, Single))
                End If
            Next kk
        End If
        'Displaying numbers and pin directions in the original configuration
        For kk = 1 To node
            e.Graphics.DrawString(kk, aFont, Brushes.Black, xc(x(1, kk)), zc(x(2, kk)) - 15)

            i = 2 * kk - 1
            ' An odd index is the x restraint.
            If mfixed(i) <> 0 Then 'vertical pin (x-direction)
                e.Graphics.DrawLine(Pens.Black, xc(x(1, kk)), zc(x(2, kk)), xc(x(1, kk)) - 7, zc(x(2, kk)) - 5)
                e.Graphics.DrawLine(Pens.Black, xc(x(1, kk)), zc(x(2, kk)), xc(x(1, kk)) - 7, zc(x(2, kk)) + 5)
                e.Graphics.DrawLine(Pens.Black, xc(x(1, kk)) - 7, zc(x(2, kk)) - 5, xc(x(1, kk)) - 7, zc(x(2, kk)) + 5)
            End If
            If mfixed(i + 1) <> 0 Then 'horizontal pin (z-direction)
                e.Graphics.DrawLine(Pens.Black, xc(x(1, kk)), zc(x(2, kk)), xc(x(1, kk)) - 5, zc(x(2, kk)) + 7)
                e.Graphics.DrawLine(Pens.Black, xc(x(1, kk)), zc(x(2, kk)), xc(x(1, kk)) + 5, zc(x(2, kk)) + 7)
                e.Graphics.DrawLine(Pens.Black, xc(x(1, kk)) - 5, zc(x(2, kk)) + 7, xc(x(1, kk)) + 5, zc(x(2, kk)) + 7)
            End If
            If Dpreview = False Then
                'Displaying reaction (or applied) forces with "magF2" factor
                If fr(i) <> 0 Then
                    ' The arrowhead sits 7 pixels back along Math.Sign. For example, maxF=20 and
                    ' fr=-10 give a 20-pixel arrow pointing left.
                    e.Graphics.DrawLine(blackPen, xc(x(1, kk)), zc(x(2, kk)), xc(x(1, kk)) + CType(magF2 * fr(i), Single), zc(x(2, kk)))
                    e.Graphics.DrawLine(blackPen, xc(x(1, kk)) + CType(magF2 * fr(i), Single) - 7 * Math.Sign(fr(i)), zc(x(2, kk)) + 5, xc(x(1, kk)) + CType(magF2 * fr(i), Single), zc(x(2, kk)))
                    e.Graphics.DrawLine(blackPen, xc(x(1, kk)) + CType(magF2 * fr(i), Single) - 7 * Math.Sign(fr(i)), zc(x(2, kk)) - 5, xc(x(1, kk)) + CType(magF2 * fr(i), Single), zc(x(2, kk)))
                End If
                If fr(i + 1) <> 0 Then
                    ' A positive z component is drawn downward.
                    e.Graphics.DrawLine(blackPen, xc(x(1, kk)), zc(x(2, kk)), xc(x(1, kk)), zc(x(2, kk)) + CType(magF2 * fr(i + 1), Single))
                    e.Graphics.DrawLine(blackPen, xc(x(1, kk)) + 5, zc(x(2, kk)) + CType(magF2 * fr(i + 1), Single) - 7 * Math.Sign(fr(i + 1)), xc(x(1, kk)), zc(x(2, kk)) + CType(magF2 * fr(i + 1), Single))
                    e.Graphics.DrawLine(blackPen, xc(x(1, kk)) - 5, zc(x(2, kk)) + CType(magF2 * fr(i + 1), Single) - 7 * Math.Sign(fr(i + 1)), xc(x(1, kk)), zc(x(2, kk)) + CType(magF2 * fr(i + 1), Single))
                End If
            End If
        Next kk
    End Sub
    '-------------------------------
    'Picture for axial forces
    '-------------------------------
    Private Sub PictureBox2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        internalf(Tension, "Axial forces: tension downwards", e)
    End Sub
    '-------------------------------
    'Picture for stress
    '-------------------------------
    Private Sub PictureBox3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox3.Paint
        internalf(Stress, "Stresses: tensile downwards", e)
    End Sub
    '-------------------------------
    'subroutine for axial forces and stress
    '-------------------------------
    Private Sub internalf(ByVal tt() As Double, ByVal title As String, ByVal g As System.Windows.Forms.PaintEventArgs)
        Dim kk As Integer
        Dim mag1, mag2, ww, hh As Double
        Dim xmid As Single
        Dim zmid As Single
        xmin = 100000
        xmax = -100000
        zmin = 100000
        zmax = -100000
        For kk = 1 To node
            If xmin > x(1, kk) Then
                xmin = x(1, kk)
            End If
            If xmax < x(1, kk) Then
                xmax = x(1, kk)
            End If
            If zmin > x(2, kk) Then
                zmin = x(2, kk)
            End If
            If zmax < x(2, kk) Then
                zmax = x(2, kk)
            End If
        Next kk
        ' Uses PictureBox1's size, matching xc and zc. The 200-pixel vertical margin leaves room
        ' for bars of up to 70 pixels above and below the members.
        ww = (PictureBox1.Width - 60) / (xmax - xmin)
        hh = (PictureBox1.Height - 200) / (zmax - zmin)
        If ww < hh Then
            ratio = ww
        Else
            ratio = hh
        End If
        mag1 = 0
        For kk = 1 To nel
            If mag1 < Math.Abs(tt(kk)) Then 'Check of max tension
                mag1 = Math.Abs(tt(kk))
            End If
        Next kk
        ' For example, a maximum of 35 gives mag2=2, so a value of -10 is drawn 20 pixels upward.
        ' When every value is 0, mag2 stays 0.
        If mag1 > 0 Then mag2 = 70 / mag1 'display length of maximum stress is set to 70 dots
        'Displaying initial shape
        g.Graphics.Clear(Color.LightBlue)
        g.Graphics.DrawString(title, aFont, Brushes.Black, 0, 0)
        For kk = 1 To nel
            g.Graphics.DrawLine(Pens.Black, xc(x(1, nbar(1, kk))), zc(x(2, nbar(1, kk))), xc(x(1, nbar(2, kk))), zc(x(2, nbar(2, kk))))
        Next kk
        For kk = 1 To nel 'displaying internal forces with a factor (mag2)
            ' Each bar starts at the member midpoint, and positive values hang downward.
            xmid = xc((x(1, nbar(1, kk)) + x(1, nbar(2, kk))) / 2)
            zmid = zc((x(2, nbar(1, kk)) + x(2, nbar(2, kk))) / 2)
            ' The colour always follows Tension and buckle, even when tt holds stresses.
            If Tension(kk) > 0 Then 'tension member
                g.Graphics.DrawLine(bluePen, xmid, zmid, xmid, zmid + CType(mag2 * tt(kk), Single))
            ElseIf buckle(kk) = 0 Then 'compression, but not buckled
                g.Graphics.DrawLine(blackPen, xmid, zmid, xmid, zmid + CType(mag2 * tt(kk), Single))
            Else 'compression member and buckled
                g.Graphics.DrawLine(redPen, xmid, zmid, xmid, zmid + CType(mag2 * tt(kk), Single))
            End If
            g.Graphics.DrawString("#" & kk, aFont, Brushes.Black, xmid, zmid + CType(mag2 * tt(kk), Single))
        Next kk
    End Sub
End Class
