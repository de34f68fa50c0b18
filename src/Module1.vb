' Holds a pin-jointed plane truss in module-wide arrays and analyses it by the direct stiffness
' method, where node n owns DOFs 2n-1 and 2n throughout. zapvariables resets the arrays to
' defaults and pushes them to Form1 and Form3 through setvariables and setf3variables. solveit
' builds each bar's 4x4 stiffness with locals, adds it into s and clamps the fixed DOFs. It then
' factors s with Ludcmp and solves with Lubksb, leaving the displacements in f. tendon turns a
' bar's end displacements into strain, force and stress, checks them against a buckling limit and
' writes a line to Form2, while ind(1) = 0 is the shared failure flag.
Option Explicit On
Imports System.Math
Module Module1

    ''' <summary>
    ''' Pi, which bar angles and the buckling limit use.
    ''' </summary>
    Public PI As Double = Math.PI
    ''' <summary>
    ''' Per-bar factor indexed by bar number from 1; solveit passes it to locals as rig, where it
    ''' multiplies Area and divides by length to give the bar's axial stiffness.
    ''' </summary>
    Public Re(60) As Double
    ''' <summary>
    ''' Per-bar value passed to locals as al; zapvariables sets it to 5.
    ''' </summary>
    Public Area(60) As Double
    Public SecI(60) As Double
    Public Stress(60) As Double
    Public Tension(60) As Double
    ''' <summary>
    ''' Global stiffness over DOFs 1 to nn: solveit assembles it and zeroes the rows and columns of
    ''' fixed DOFs, then Ludcmp overwrites it with the row-swapped L and U factors that Lubksb
    ''' reads.
    ''' </summary>
    Public s(60, 60) As Double
    ''' <summary>
    ''' Has three roles in turn during solveit: Ludcmp's row scales, then the loads, then, after a
    ''' successful Lubksb, the displacements.
    ''' </summary>
    Public f(60) As Double
    ''' <summary>
    ''' Node coordinates, x(1, n) and x(2, n) for node n, so there are at most 30 node slots.
    ''' </summary>
    Public x(2, 30) As Double
    ''' <summary>
    ''' Copy of s taken after assembly and before supports are applied, so it still holds the rows
    ''' and columns of fixed DOFs.
    ''' </summary>
    Public sr(60, 60) As Double
    Public fr(60) As Double
    ''' <summary>
    ''' ind(j) is the row that Ludcmp swapped into place j. ind(1) = 0 marks a failed solve, because
    ''' a successful factorisation always sets ind(1) to at least 1.
    ''' </summary>
    Public ind(60) As Integer
    ''' <summary>
    ''' nbar(1, i) and nbar(2, i) are the start and end node numbers of bar i; an end node below 1
    ''' stops solveit.
    ''' </summary>
    Public nbar(2, 60) As Integer
    ''' <summary>
    ''' Node count; solveit reads nodes 1 to node and derives nn from it.
    ''' </summary>
    Public node As Integer
    ''' <summary>
    ''' Bar count; solveit assembles bars 1 to nel.
    ''' </summary>
    Public nel As Integer
    ''' <summary>
    ''' DOF count, written by solveit as 2 * node; it bounds every loop over s, f and ind.
    ''' </summary>
    Public nn As Integer
    ''' <summary>
    ''' Used by tendon's buckling limit; zapvariables sets it to 2000 and setvariables shows it in
    ''' Form1.TextBox1.
    ''' </summary>
    Public ee As Double
    ''' <summary>
    ''' Load per DOF, force(2n-1) along x(1, ·) and force(2n) along x(2, ·) for node n; solveit
    ''' copies the nonzero entries into f.
    ''' </summary>
    Public force(60) As Double
    ''' <summary>
    ''' Support flag per DOF; solveit treats any nonzero value as fixed.
    ''' </summary>
    Public mfixed(60) As Integer
    ''' <summary>
    ''' Per-bar buckling flag, cleared by zapvariables; inside tendon, the ByRef parameter of the
    ''' same name hides this array.
    ''' </summary>
    Public buckle(60) As Integer
    Public Programpath As String
    Public Dpreview As Boolean
    Public tposdisp As Integer
    Public tposstress As Integer
    Public tposforce As Integer
    Public LastFile As String
    ''' <summary>
    ''' Assembles the stiffness of nel bars over node nodes, applies supports and loads, and solves
    ''' in place; on return f holds the displacement of each DOF in 2n-1 / 2n order. It sets
    ''' ind(1) = 0 when an element lacks its end node or Ludcmp finds the structure unstable, and
    ''' then f holds no displacements. node must not
    ''' exceed 30, since nn = 2 * node indexes s(60, 60).
    ''' </summary>
    Public Sub solveit()
        Dim i As Integer, j As Integer, ii As Integer, jj As Integer, k As Integer, kk As Integer, kkk As Integer
        ' a is Single, so the row-and-column sum below is kept in single precision.
        Dim a As Single
        Dim x1(2), x2(2) As Double
        ' Element stiffness from locals; rows and columns 1 to 4 are the start-node DOFs followed
        ' by the end-node DOFs.
        Dim sl(4, 4) As Double
        nn = 2 * node
        ' Only the top-left nn by nn block is cleared; entries beyond nn left by a larger earlier
        ' model stay as they were.
        For i = 1 To nn
            For j = 1 To nn
                s(i, j) = 0
                sr(i, j) = 0
            Next
        Next
        For ii = 1 To nel
            Dim isgn, jsgn As Integer
            ' An element whose end node is not given yet (0) has no DOFs to add into, so the
            ' analysis stops here as it does for an unstable structure.
            If nbar(2, ii) < 1 Then
                MsgBox("No end node for element #" & ii & "!", vbCritical, "Error of specification of node")
                ind(1) = 0
                Exit Sub
            End If
            x1(1) = x(1, nbar(1, ii))
            x1(2) = x(2, nbar(1, ii))
            x2(1) = x(1, nbar(2, ii))
            x2(2) = x(2, nbar(2, ii))
            ' locals returns sl already scaled by Re * Area / length and made symmetric.
            locals(x1, x2, Re(ii), Area(ii), sl)
            ' Scatters sl as four 2x2 blocks: block (isgn, jsgn) starts at local row 2*isgn-1 and
            ' column 2*jsgn-1, and lands at global DOF 2*node-1 of the matching ends. For a bar
            ' from node 3 to node 5, sl(1..2, 1..2) adds into s(5..6, 5..6) and sl(1..2, 3..4)
            ' into s(5..6, 9..10).
            For isgn = 1 To 2
                kkk = 2 * isgn - 1
                kk = 2 * nbar(isgn, ii) - 1
                For jsgn = 1 To 2
                    k = 2 * jsgn - 1
                    jj = 2 * nbar(jsgn, ii) - 1
                    For i = 0 To 1
                        For j = 0 To 1
                            s(kk + i, jj + j) = s(kk + i, jj + j) + sl(kkk + i, k + j)
                        Next j
                    Next i
                Next jsgn
            Next isgn
        Next ii
        ' sr keeps the stiffness before supports are applied; the clamping loop below changes only
        ' s.
        For i = 1 To nn
            For j = 1 To nn
                sr(i, j) = s(i, j)
            Next
        Next
        ' A fixed DOF i gets a zero row and column with 1 on the diagonal, so its equation reads 1
        ' * d(i) = f(i) and is cut off from the rest. Without this step, s of any truss stays
        ' singular, since the bars alone resist no rigid motion.
        For i = 1 To nn
            If mfixed(i) <> 0 Then
                For j = 1 To nn
                    s(i, j) = 0
                    s(j, i) = 0
                Next j
                s(i, i) = 1
            End If
        Next i
        ' f is passed as Ludcmp's scale workspace w; ind comes back holding the row swaps, or with
        ' ind(1) = 0.
        Ludcmp(s, f, ind, nn)
        ' Clears the row scales Ludcmp left in f before the loads are written. After a stopped
        ' decomposition there are no factors to solve with, and f stays 0.
        For i = 1 To nn
            f(i) = 0
        Next
        If ind(1) = 0 Then Exit Sub
        For i = 1 To nn
            ' The row and column of a fixed DOF hold only the unit diagonal and so sum to exactly
            ' 2; a load found there is reported and dropped. A free DOF can sum to 2 as well (a
            ' lone bar of factor 1 to a support), so the DOF must be marked in mfixed too. DOFs with
            ' zero force stay 0 from the loop above.
            If force(i) <> 0 Then
                a = 0
                For j = 1 To nn
                    a = a + s(i, j) + s(j, i)
                Next j
                If a = 2 And mfixed(i) <> 0 Then
                    MsgBox("Load specified at the fixed node!", vbCritical, "Error at Loading Specification!")
                    f(i) = 0
                Else
                    f(i) = force(i)
                End If
            End If
        Next i
        ' Solves in place: f holds the load per DOF on entry and the displacement per DOF on
        ' return.
        Lubksb(s, f, ind, nn)
    End Sub


    ''' <summary>
    ''' Solves A x = b in place from the factors Ludcmp left in a and its swap list ind. It runs
    ''' forward substitution through the unit lower triangle, replaying each row swap as it goes,
    ''' then back substitution through the upper triangle and its diagonal. With the Ludcmp
    ''' example's result a = [[4, 1], [0.25, 1.75]], ind = (2, 2) and b = (3, 5), step 1 swaps to b
    ''' = (5, 3) and step 2 gives 3 - 0.25 * 5 = 1.75. Back substitution then gives b(2) = 1 and
    ''' b(1) = (5 - 1) / 4 = 1.
    ''' </summary>
    Public Sub Lubksb(a(,) As Double, ByRef b() As Double, ind() As Integer, ByVal n As Integer)

        Dim i, j As Integer, ii, k As Integer
        Dim su As Double


        'do substitution: forward then backward
        ii = 0   'ii is a flag
        ' ind(i) is the row exchanged with row i at factoring step i, so swapping b(ind(i)) and
        ' b(i) here replays the swaps in their original order.
        For i = 1 To n
            k = ind(i)
            su = b(k)
            b(k) = b(i)
            ' ii marks the first nonzero entry of the swapped b. Until one is met, the sums are
            ' skipped, since every earlier b(j) is 0 and would add nothing.
            If (ii <> 0) Then
                For j = ii To i - 1
                    su = su - (a(i, j) * b(j))
                Next j
            ElseIf (su <> 0) Then
                ii = i
            End If
            b(i) = su
        Next
        'last step in forward subsitution shown above
        'forward part over, backward below

        For i = n To 1 Step -1
            su = b(i)
            If (i < n) Then
                For j = i + 1 To n
                    su = su - (a(i, j) * b(j))
                Next j
            End If
            ' a(i, i) is never exactly 0 here, because Ludcmp replaces a zero pivot with 1e-20.
            b(i) = su / a(i, i)

        Next i

    End Sub

    ''' <summary>
    ''' Factors a in place into L below the diagonal, whose unit diagonal is not stored, and U on
    ''' and above it, with row swaps chosen by scaled partial pivoting. w gets 1 / largest |entry|
    ''' of each row, which ranks pivot candidates by their size relative to their own row. ind is
    ''' ByVal, but an array is a reference type, so writes to its elements reach the caller.
    ''' </summary>
    Public Sub Ludcmp(ByRef a(,) As Double, ByRef w() As Double, ByVal ind() As Integer, ByVal n As Integer)

        Dim i, j, k As Integer, imax As Integer
        Dim biggy, sum, dum As Double

        ' A row whose largest entry is at most 1e-20 stops the decomposition before a is changed,
        ' and ind(1) = 0 tells solveit so. One case is both DOFs of a node that has no bar and no
        ' support.
        For i = 1 To n  ' loop 20

            biggy = 0
            For j = 1 To n ' over cols
                If Abs(a(i, j)) > biggy Then
                    biggy = Abs(a(i, j))
                End If
            Next j ' end of look over cols
            If (biggy <= 10 ^ -20) Then
                MsgBox("Structure is UNSTABLE!", vbCritical, "Error at LU Decomposition!")
                ind(1) = 0
                Exit Sub
            End If
            w(i) = 1 / biggy
        Next i ' end of loop 20

        ' Example, a = [[1, 2], [4, 1]]: w = (0.5, 0.25). For j = 1 the scaled candidates are 0.5
        ' * 1 and 0.25 * 4 = 1, so the rows swap, ind(1) = 2 and a(2, 1) = 1 / 4. For j = 2, a(2,
        ' 2) = 2 - 0.25 * 1 = 1.75 and ind(2) = 2, leaving [[4, 1], [0.25, 1.75]].
        For j = 1 To n
            If j > 1 Then
                ' Entries above the diagonal in column j become a(i, j) minus the products of L's
                ' row i with U's column j found so far; row 1 needs no subtraction.
                For i = 1 To j - 1
                    sum = a(i, j)
                    If (i > 1) Then
                        For k = 1 To i - 1
                            sum = sum - a(i, k) * a(k, j)
                        Next k
                        a(i, j) = sum
                    End If
                Next i
            End If

            ' Entries on and below the diagonal are finished the same way, and each, weighted by
            ' its row scale, is a pivot candidate; the >= lets a later row win a tie.
            biggy = 0
            For i = j To n
                sum = a(i, j)
                If (j > 1) Then
                    For k = 1 To j - 1
                        sum = sum - a(i, k) * a(k, j)
                    Next k
                    a(i, j) = sum
                End If
                dum = w(i) * Abs(sum)
                If (dum >= biggy) Then
                    imax = i
                    biggy = dum
                End If
                'line to be swapped
                'row to be swapped with line above
            Next

            ' Whole rows are exchanged, including the L entries already computed, and row j's
            ' scale moves to imax. w(j) is not needed again, since later steps only read rows from
            ' j+1 on.
            If (j <> imax) Then
                For k = 1 To n
                    dum = a(imax, k)
                    a(imax, k) = a(j, k)
                    a(j, k) = dum
                Next k
                w(imax) = w(j)

            End If
            ind(j) = imax

            ' A zero pivot becomes 1e-20 so that the division below never divides by zero; the row
            ' check above catches only rows that are zero from the start.
            If (a(j, j) = 0) Then
                a(j, j) = 10 ^ -20
            End If
            ' Dividing the entries below the pivot gives L's column j; the last column has no
            ' entries below its pivot.
            If (j <> n) Then

                dum = 1 / a(j, j)
                For i = j + 1 To n
                    a(i, j) = a(i, j) * dum
                Next
            End If
        Next

    End Sub


    ''' <summary>
    ''' Builds the 4x4 stiffness of a two-node bar into sl, ordered start x(1), start x(2), end
    ''' x(1), end x(2), as direction-cosine products times rig * al / length. For a bar from (0, 0)
    ''' to (10, 0) with rig = 1 and al = 5, C = 1, S = 0 and the factor is 0.5. sl then has 0.5 at
    ''' (1,1) and (3,3), -0.5 at (1,3) and (3,1), and 0 elsewhere.
    ''' </summary>
    Public Sub locals(ByVal x1() As Double, ByVal x2() As Double, ByVal rig As Double, ByVal al As Double, ByRef sl(,) As Double)
        Dim dx, dy, the, C, S As Double
        Dim i, j As Integer

        dx = x2(1) - x1(1)
        ' dy is start minus end, so S measures the slope with the second axis reversed; the minus
        ' signs on the S * C terms below undo this, so DOFs 2 and 4 still act along x(2, ·) as
        ' stored.
        dy = x1(2) - x2(2)
        ' Near-vertical bars skip Atan(dy / dx) and take ±π/2 from the sign of dy. When both ends
        ' coincide, dx = dy = 0, so 0 / 0 makes the angle NaN, and with it every entry of sl.
        If System.Math.Abs(dx) <= 10 ^ -36 Then
            the = (dy * PI / 2) / Math.Abs(dy)
            'sign of dy is the sign of thetas.
            'When dx=0, then thetas is PI/2 or -PI/2, and so is PI/2*sign(dy) or -PI/2*dy/|dy|
        Else
            ' Atan only returns angles in (-π/2, π/2), so bars with negative dx get π added. For
            ' dx = -3 and dy = 4, Atan(-4/3) ≈ -0.927 becomes ≈ 2.214, with C = -0.6 and S = 0.8.
            the = Math.Atan(dy / dx)
            If dx < 0 Then
                the = PI + the
            End If
        End If
        C = System.Math.Cos(the)
        S = System.Math.Sin(the)

        ' ed is the bar length.
        Dim ed As Double = System.Math.Sqrt(dx * dx + dy * dy)

        sl(1, 1) = C * C
        sl(1, 2) = -S * C
        sl(1, 3) = -C * C
        sl(1, 4) = S * C
        sl(2, 2) = S * S
        sl(2, 3) = S * C
        sl(2, 4) = -S * S
        sl(3, 3) = C * C
        sl(3, 4) = -S * C
        sl(4, 4) = S * S

        ' At this point only the upper triangle holds values; it is scaled here and then copied
        ' down by the next loop.
        For i = 1 To 4
            For j = i To 4
                sl(i, j) = sl(i, j) * rig * al / ed
            Next j
        Next i

        For i = 1 To 3
            For j = i + 1 To 4
                sl(j, i) = sl(i, j)
            Next j
        Next i
    End Sub

    ''' <summary>
    ''' Turns the end displacements d1 and d2 of bar iel into axial strain, force and stress and
    ''' appends them to Form2.TextBox1. It sets buckle to 1 when the stress is more compressive than
    ''' the bar's limit, and to 0 otherwise. The angle is found as in locals, so the displacements
    ''' are read in the same DOF directions.
    ''' </summary>
    Public Sub tendon(ByVal x1() As Double, ByVal x2() As Double, ByVal rig As Double, ByVal al As Double, ByVal aI As Double, ByVal d1() As Double, ByVal d2() As Double, ByVal iel As Integer, ByRef ten As Double, ByRef ext As Double, ByRef buckle As Integer)
        Dim dx, dy, the, ed, crit_bk As Double

        'computation of the initial tension and axial strain on an element

        dx = x2(1) - x1(1)
        dy = x1(2) - x2(2)
        If System.Math.Abs(dx) <= 10 ^ -36 Then
            the = (dy * PI / 2) / Math.Abs(dy)
            'sign of dy is the sign of thetas.
            'When dx=0, then thetas is PI/2 or -PI/2, and so is PI/2*sign(dy) or -PI/2*dy/|dy|
        Else
            the = Math.Atan(dy / dx)
            If dx < 0 Then
                the = PI + the
            End If
        End If
        ed = System.Math.Sqrt(dx * dx + dy * dy)

        ' The limit is negative because it bounds compression. With rig = 1, ee = 2000, aI = 2, al
        ' = 5 and ed = 10 it is -π² * 4000 / 500 ≈ -78.96.
        crit_bk = -PI * PI * rig * ee * aI / al / ed / ed

        ' Strain is the relative end displacement projected on the bar direction, over the length,
        ' with the second component flipped as dy is. A horizontal bar of length 10 whose end
        ' moves -0.1 gives ext = -0.01 and ten = 1 * 5 * -0.01 = -0.05.
        ext = (System.Math.Cos(the) * (d2(1) - d1(1)) + System.Math.Sin(the) * (d1(2) - d2(2))) / ed
        ten = rig * al * ext
        ' From here ext holds stress, not strain, and that is what is printed, returned and
        ' compared; in the example it stays -0.01, well above -78.96.
        ext = ten / al
        ' ccsng rounds both numbers to 8 decimals for display, or shows a message and gives 1e30
        ' when they are too large.
        Form2.TextBox1.AppendText(vbCrLf + " Element# " & iel & ": " & ccsng(ten) & " [Stress: " & ccsng(ext))

        ' A stress below the negative limit means the compression exceeds it; the limit is printed
        ' rounded to 4 decimals by ccapp.
        If ext < crit_bk Then
            buckle = 1
            Form2.TextBox1.AppendText(" (*) Buckled! (" & ccapp(crit_bk) & ")]")
        Else
            buckle = 0
            Form2.TextBox1.AppendText("]")
        End If

    End Sub
    ''' <summary>
    ''' CLng rounds a * 1e8 to a whole number, sending halves to the even one, and the quotient is a
    ''' Single, so only about 7 significant digits remain. Past the Long range, near |a| &gt;
    ''' 9.2e10, CLng throws OverflowException; the catch then shows a message and returns 1e30.
    ''' </summary>
    Public Function ccsng(ByVal a As Double) As Single  'wraps the "single" number to 8 decimals warping...
        Dim k As Single
        Try
            k = CLng(a * (10 ^ 8)) / CSng(10 ^ 8)
        Catch exc As Exception
            MsgBox("Structure is UNSTABLE!", vbCritical, "Error: Too Large Number!")
            k = 10 ^ 30
        End Try
        Return k
    End Function
    ''' <summary>
    ''' Works like ccsng at 4 decimals: -78.95683 becomes CLng(-789568.3) = -789568, then -78.9568.
    ''' The division runs in Double before narrowing to Single, and overflow starts near |a| &gt;
    ''' 9.2e14.
    ''' </summary>
    Public Function ccapp(ByVal a As Double) As Single  'wraps the "single" number to 4 decimals warping...
        Dim k As Single
        Try
            k = CLng(a * (10 ^ 4)) / (10 ^ 4)
        Catch exc As Exception
            MsgBox("Structure is UNSTABLE!", vbCritical, "Error: Too Large Number!")
            k = 10 ^ 30
        End Try
        Return k
    End Function
    ''' <summary>
    ''' Resets the model to one node and one bar and shows the defaults on both forms; setvariables
    ''' and setf3variables read the arrays, so they run after the resets.
    ''' </summary>
    Public Sub zapvariables()
        Dim i As Integer

        ' Re.Length - 1 is 60, so slots 1 to 60 of every per-bar and per-DOF array are reset, and
        ' slot 0 is left alone. End node 0 is what makes solveit stop on a bar that never got an
        ' end node.
        For i = 1 To Re.Length - 1
            nbar(1, i) = -1
            nbar(2, i) = 0
            Re(i) = 1
            Area(i) = 5
            SecI(i) = 2
            force(i) = 0
            mfixed(i) = 0
            buckle(i) = 0
        Next i
        ' x.GetLength(1) - 1 is 30, one pass per node slot.
        For i = 1 To x.GetLength(1) - 1
            x(1, i) = -10
            x(2, i) = 0
        Next i

        ' Bar 1 starts and ends at node 1, which sits at (0, 0).
        node = 1
        nel = 1
        nbar(1, 1) = 1
        nbar(2, 1) = 1
        x(1, 1) = 0

        ee = 2000

        setvariables()
        setf3variables()

    End Sub
    ''' <summary>
    ''' Writes ee and the loads and coordinates of nodes 1 to 28 into Form1's text boxes; nodes 29
    ''' and 30 are not written. For node n, TextBox 4n-2 gets force(2n), 4n-1 gets force(2n-1), 4n
    ''' gets x(2, n) and 4n+1 gets x(1, n), so node 3 uses TextBox10 to TextBox13. Each number
    ''' becomes text by implicit conversion.
    ''' </summary>
    Public Sub setvariables()
        Form1.TextBox1.Text = ee
        Form1.TextBox2.Text = force(2)
        Form1.TextBox3.Text = force(1)
        Form1.TextBox4.Text = x(2, 1)
        Form1.TextBox5.Text = x(1, 1)
        Form1.TextBox6.Text = force(4)
        Form1.TextBox7.Text = force(3)
        Form1.TextBox8.Text = x(2, 2)
        Form1.TextBox9.Text = x(1, 2)
        Form1.TextBox10.Text = force(6)
        Form1.TextBox11.Text = force(5)
        Form1.TextBox12.Text = x(2, 3)
        Form1.TextBox13.Text = x(1, 3)
        Form1.TextBox14.Text = force(8)
        Form1.TextBox15.Text = force(7)
        Form1.TextBox16.Text = x(2, 4)
        Form1.TextBox17.Text = x(1, 4)
        Form1.TextBox18.Text = force(10)
        Form1.TextBox19.Text = force(9)
        Form1.TextBox20.Text = x(2, 5)
        Form1.TextBox21.Text = x(1, 5)
        Form1.TextBox22.Text = force(12)
        Form1.TextBox23.Text = force(11)
        Form1.TextBox24.Text = x(2, 6)
        Form1.TextBox25.Text = x(1, 6)
        Form1.TextBox26.Text = force(14)
        Form1.TextBox27.Text = force(13)
        Form1.TextBox28.Text = x(2, 7)
        Form1.TextBox29.Text = x(1, 7)
        Form1.TextBox30.Text = force(16)
        Form1.TextBox31.Text = force(15)
        Form1.TextBox32.Text = x(2, 8)
        Form1.TextBox33.Text = x(1, 8)
        Form1.TextBox34.Text = force(18)
        Form1.TextBox35.Text = force(17)
        Form1.TextBox36.Text = x(2, 9)
        Form1.TextBox37.Text = x(1, 9)
        Form1.TextBox38.Text = force(20)
        Form1.TextBox39.Text = force(19)
        Form1.TextBox40.Text = x(2, 10)
        Form1.TextBox41.Text = x(1, 10)
        Form1.TextBox42.Text = force(22)
        Form1.TextBox43.Text = force(21)
        Form1.TextBox44.Text = x(2, 11)
        Form1.TextBox45.Text = x(1, 11)
        Form1.TextBox46.Text = force(24)
        Form1.TextBox47.Text = force(23)
        Form1.TextBox48.Text = x(2, 12)
        Form1.TextBox49.Text = x(1, 12)
        Form1.TextBox50.Text = force(26)
        Form1.TextBox51.Text = force(25)
        Form1.TextBox52.Text = x(2, 13)
        Form1.TextBox53.Text = x(1, 13)
        Form1.TextBox54.Text = force(28)
        Form1.TextBox55.Text = force(27)
        Form1.TextBox56.Text = x(2, 14)
        Form1.TextBox57.Text = x(1, 14)
        Form1.TextBox58.Text = force(30)
        Form1.TextBox59.Text = force(29)
        Form1.TextBox60.Text = x(2, 15)
        Form1.TextBox61.Text = x(1, 15)
        Form1.TextBox62.Text = force(32)
        Form1.TextBox63.Text = force(31)
        Form1.TextBox64.Text = x(2, 16)
        Form1.TextBox65.Text = x(1, 16)
        Form1.TextBox66.Text = force(34)
        Form1.TextBox67.Text = force(33)
        Form1.TextBox68.Text = x(2, 17)
        Form1.TextBox69.Text = x(1, 17)
        Form1.TextBox70.Text = force(36)
        Form1.TextBox71.Text = force(35)
        Form1.TextBox72.Text = x(2, 18)
        Form1.TextBox73.Text = x(1, 18)
        Form1.TextBox74.Text = force(38)
        Form1.TextBox75.Text = force(37)
        Form1.TextBox76.Text = x(2, 19)
        Form1.TextBox77.Text = x(1, 19)
        Form1.TextBox78.Text = force(40)
        Form1.TextBox79.Text = force(39)
        Form1.TextBox80.Text = x(2, 20)
        Form1.TextBox81.Text = x(1, 20)
        Form1.TextBox82.Text = force(42)
        Form1.TextBox83.Text = force(41)
        Form1.TextBox84.Text = x(2, 21)
        Form1.TextBox85.Text = x(1, 21)
        Form1.TextBox86.Text = force(44)
        Form1.TextBox87.Text = force(43)
        Form1.TextBox88.Text = x(2, 22)
        Form1.TextBox89.Text = x(1, 22)
        Form1.TextBox90.Text = force(46)
        Form1.TextBox91.Text = force(45)
        Form1.TextBox92.Text = x(2, 23)
        Form1.TextBox93.Text = x(1, 23)
        Form1.TextBox94.Text = force(48)
        Form1.TextBox95.Text = force(47)
        Form1.TextBox96.Text = x(2, 24)
        Form1.TextBox97.Text = x(1, 24)
        Form1.TextBox98.Text = force(50)
        Form1.TextBox99.Text = force(49)
        Form1.TextBox100.Text = x(2, 25)
        Form1.TextBox101.Text = x(1, 25)
        Form1.TextBox102.Text = force(52)
        Form1.TextBox103.Text = force(51)
        Form1.TextBox104.Text = x(2, 26)
        Form1.TextBox105.Text = x(1, 26)
        Form1.TextBox106.Text = force(54)
        Form1.TextBox107.Text = force(53)
        Form1.TextBox108.Text = x(2, 27)
        Form1.TextBox109.Text = x(1, 27)
        Form1.TextBox110.Text = force(56)
        Form1.TextBox111.Text = force(55)
        Form1.TextBox112.Text = x(2, 28)
        Form1.TextBox113.Text = x(1, 28)

        ' CheckBox 2n-1 shows mfixed(2n) and CheckBox 2n shows mfixed(2n-1), the same
        ' second-then-first order as the text boxes. Only the value 1 checks a box, though solveit
        ' treats any nonzero value as fixed.
        If mfixed(2) = 1 Then
            Form1.CheckBox1.Checked = True
        Else
            Form1.CheckBox1.Checked = False
        End If
        If mfixed(1) = 1 Then
            Form1.CheckBox2.Checked = True
        Else
            Form1.CheckBox2.Checked = False
        End If
        If mfixed(4) = 1 Then
            Form1.CheckBox3.Checked = True
        Else
            Form1.CheckBox3.Checked = False
        End If
        If mfixed(3) = 1 Then
            Form1.CheckBox4.Checked = True
        Else
            Form1.CheckBox4.Checked = False
        End If
        If mfixed(6) = 1 Then
            Form1.CheckBox5.Checked = True
        Else
            Form1.CheckBox5.Checked = False
        End If
        If mfixed(5) = 1 Then
            Form1.CheckBox6.Checked = True
        Else
            Form1.CheckBox6.Checked = False
        End If
        If mfixed(8) = 1 Then
            Form1.CheckBox7.Checked = True
        Else
            Form1.CheckBox7.Checked = False
        End If
        If mfixed(7) = 1 Then
            Form1.CheckBox8.Checked = True
        Else
            Form1.CheckBox8.Checked = False
        End If
        If mfixed(10) = 1 Then
            Form1.CheckBox9.Checked = True
        Else
            Form1.CheckBox9.Checked = False
        End If
        If mfixed(9) = 1 Then
            Form1.CheckBox10.Checked = True
        Else
            Form1.CheckBox10.Checked = False
        End If
        If mfixed(12) = 1 Then
            Form1.CheckBox11.Checked = True
        Else
            Form1.CheckBox11.Checked = False
        End If
        If mfixed(11) = 1 Then
            Form1.CheckBox12.Checked = True
        Else
            Form1.CheckBox12.Checked = False
        End If
        If mfixed(14) = 1 Then
            Form1.CheckBox13.Checked = True
        Else
            Form1.CheckBox13.Checked = False
        End If
        If mfixed(13) = 1 Then
            Form1.CheckBox14.Checked = True
        Else
            Form1.CheckBox14.Checked = False
        End If
        If mfixed(16) = 1 Then
            Form1.CheckBox15.Checked = True
        Else
            Form1.CheckBox15.Checked = False
        End If
        If mfixed(15) = 1 Then
            Form1.CheckBox16.Checked = True
        Else
            Form1.CheckBox16.Checked = False
        End If
        If mfixed(18) = 1 Then
            Form1.CheckBox17.Checked = True
        Else
            Form1.CheckBox17.Checked = False
        End If
        If mfixed(17) = 1 Then
            Form1.CheckBox18.Checked = True
        Else
            Form1.CheckBox18.Checked = False
        End If
        If mfixed(20) = 1 Then
            Form1.CheckBox19.Checked = True
        Else
            Form1.CheckBox19.Checked = False
        End If
        If mfixed(19) = 1 Then
            Form1.CheckBox20.Checked = True
        Else
            Form1.CheckBox20.Checked = False
        End If
        If mfixed(22) = 1 Then
            Form1.CheckBox21.Checked = True
        Else
            Form1.CheckBox21.Checked = False
        End If
        If mfixed(21) = 1 Then
            Form1.CheckBox22.Checked = True
        Else
            Form1.CheckBox22.Checked = False
        End If
        If mfixed(24) = 1 Then
            Form1.CheckBox23.Checked = True
        Else
            Form1.CheckBox23.Checked = False
        End If
        If mfixed(23) = 1 Then
            Form1.CheckBox24.Checked = True
        Else
            Form1.CheckBox24.Checked = False
        End If
        If mfixed(26) = 1 Then
            Form1.CheckBox25.Checked = True
        Else
            Form1.CheckBox25.Checked = False
        End If
        If mfixed(25) = 1 Then
            Form1.CheckBox26.Checked = True
        Else
            Form1.CheckBox26.Checked = False
        End If
        If mfixed(28) = 1 Then
            Form1.CheckBox27.Checked = True
        Else
            Form1.CheckBox27.Checked = False
        End If
        If mfixed(27) = 1 Then
            Form1.CheckBox28.Checked = True
        Else
            Form1.CheckBox28.Checked = False
        End If
        If mfixed(30) = 1 Then
            Form1.CheckBox29.Checked = True
        Else
            Form1.CheckBox29.Checked = False
        End If
        If mfixed(29) = 1 Then
            Form1.CheckBox30.Checked = True
        Else
            Form1.CheckBox30.Checked = False
        End If
        If mfixed(32) = 1 Then
            Form1.CheckBox31.Checked = True
        Else
            Form1.CheckBox31.Checked = False
        End If
        If mfixed(31) = 1 Then
            Form1.CheckBox32.Checked = True
        Else
            Form1.CheckBox32.Checked = False
        End If
        If mfixed(34) = 1 Then
            Form1.CheckBox33.Checked = True
        Else
            Form1.CheckBox33.Checked = False
        End If
        If mfixed(33) = 1 Then
            Form1.CheckBox34.Checked = True
        Else
            Form1.CheckBox34.Checked = False
        End If
        If mfixed(36) = 1 Then
            Form1.CheckBox35.Checked = True
        Else
            Form1.CheckBox35.Checked = False
        End If
        If mfixed(35) = 1 Then
            Form1.CheckBox36.Checked = True
        Else
            Form1.CheckBox36.Checked = False
        End If
        If mfixed(38) = 1 Then
            Form1.CheckBox37.Checked = True
        Else
            Form1.CheckBox37.Checked = False
        End If
        If mfixed(37) = 1 Then
            Form1.CheckBox38.Checked = True
        Else
            Form1.CheckBox38.Checked = False
        End If
        If mfixed(40) = 1 Then
            Form1.CheckBox39.Checked = True
        Else
            Form1.CheckBox39.Checked = False
        End If
        If mfixed(39) = 1 Then
            Form1.CheckBox40.Checked = True
        Else
            Form1.CheckBox40.Checked = False
        End If
        If mfixed(42) = 1 Then
            Form1.CheckBox41.Checked = True
        Else
            Form1.CheckBox41.Checked = False
        End If
        If mfixed(41) = 1 Then
            Form1.CheckBox42.Checked = True
        Else
            Form1.CheckBox42.Checked = False
        End If
        If mfixed(44) = 1 Then
            Form1.CheckBox43.Checked = True
        Else
            Form1.CheckBox43.Checked = False
        End If
        If mfixed(43) = 1 Then
            Form1.CheckBox44.Checked = True
        Else
            Form1.CheckBox44.Checked = False
        End If
        If mfixed(46) = 1 Then
            Form1.CheckBox45.Checked = True
        Else
            Form1.CheckBox45.Checked = False
        End If
        If mfixed(45) = 1 Then
            Form1.CheckBox46.Checked = True
        Else
            Form1.CheckBox46.Checked = False
        End If
        If mfixed(48) = 1 Then
            Form1.CheckBox47.Checked = True
        Else
            Form1.CheckBox47.Checked = False
        End If
        If mfixed(47) = 1 Then
            Form1.CheckBox48.Checked = True
        Else
            Form1.CheckBox48.Checked = False
        End If
        If mfixed(50) = 1 Then
            Form1.CheckBox49.Checked = True
        Else
            Form1.CheckBox49.Checked = False
        End If
        If mfixed(49) = 1 Then
            Form1.CheckBox50.Checked = True
        Else
            Form1.CheckBox50.Checked = False
        End If
        If mfixed(52) = 1 Then
            Form1.CheckBox51.Checked = True
        Else
            Form1.CheckBox51.Checked = False
        End If
        If mfixed(51) = 1 Then
            Form1.CheckBox52.Checked = True
        Else
            Form1.CheckBox52.Checked = False
        End If
        If mfixed(54) = 1 Then
            Form1.CheckBox53.Checked = True
        Else
            Form1.CheckBox53.Checked = False
        End If
        If mfixed(53) = 1 Then
            Form1.CheckBox54.Checked = True
        Else
            Form1.CheckBox54.Checked = False
        End If
        If mfixed(56) = 1 Then
            Form1.CheckBox55.Checked = True
        Else
            Form1.CheckBox55.Checked = False
        End If
        If mfixed(55) = 1 Then
            Form1.CheckBox56.Checked = True
        Else
            Form1.CheckBox56.Checked = False
        End If

    End Sub
    ''' <summary>
    ''' Copies bars 1 to 51 into Form3. Bar n uses TextBox 5n-4 to 5n for SecI, Area, Re, nbar(2, n)
    ''' and nbar(1, n). TextBox256 takes the bar count nel.
    ''' </summary>
    Public Sub setf3variables()
        ' Each value becomes text by implicit conversion; after zapvariables, an unset bar shows
        ' end node 0 and start node -1.
        Form3.TextBox1.Text = SecI(1)
        Form3.TextBox2.Text = Area(1)
        Form3.TextBox3.Text = Re(1)
        Form3.TextBox4.Text = nbar(2, 1)
        Form3.TextBox5.Text = nbar(1, 1)
        Form3.TextBox6.Text = SecI(2)
        Form3.TextBox7.Text = Area(2)
        Form3.TextBox8.Text = Re(2)
        Form3.TextBox9.Text = nbar(2, 2)
        Form3.TextBox10.Text = nbar(1, 2)
        Form3.TextBox11.Text = SecI(3)
        Form3.TextBox12.Text = Area(3)
        Form3.TextBox13.Text = Re(3)
        Form3.TextBox14.Text = nbar(2, 3)
        Form3.TextBox15.Text = nbar(1, 3)
        Form3.TextBox16.Text = SecI(4)
        Form3.TextBox17.Text = Area(4)
        Form3.TextBox18.Text = Re(4)
        Form3.TextBox19.Text = nbar(2, 4)
        Form3.TextBox20.Text = nbar(1, 4)
        Form3.TextBox21.Text = SecI(5)
        Form3.TextBox22.Text = Area(5)
        Form3.TextBox23.Text = Re(5)
        Form3.TextBox24.Text = nbar(2, 5)
        Form3.TextBox25.Text = nbar(1, 5)
        Form3.TextBox26.Text = SecI(6)
        Form3.TextBox27.Text = Area(6)
        Form3.TextBox28.Text = Re(6)
        Form3.TextBox29.Text = nbar(2, 6)
        Form3.TextBox30.Text = nbar(1, 6)
        Form3.TextBox31.Text = SecI(7)
        Form3.TextBox32.Text = Area(7)
        Form3.TextBox33.Text = Re(7)
        Form3.TextBox34.Text = nbar(2, 7)
        Form3.TextBox35.Text = nbar(1, 7)
        Form3.TextBox36.Text = SecI(8)
        Form3.TextBox37.Text = Area(8)
        Form3.TextBox38.Text = Re(8)
        Form3.TextBox39.Text = nbar(2, 8)
        Form3.TextBox40.Text = nbar(1, 8)
        Form3.TextBox41.Text = SecI(9)
        Form3.TextBox42.Text = Area(9)
        Form3.TextBox43.Text = Re(9)
        Form3.TextBox44.Text = nbar(2, 9)
        Form3.TextBox45.Text = nbar(1, 9)
        Form3.TextBox46.Text = SecI(10)
        Form3.TextBox47.Text = Area(10)
        Form3.TextBox48.Text = Re(10)
        Form3.TextBox49.Text = nbar(2, 10)
        Form3.TextBox50.Text = nbar(1, 10)
        Form3.TextBox51.Text = SecI(11)
        Form3.TextBox52.Text = Area(11)
        Form3.TextBox53.Text = Re(11)
        Form3.TextBox54.Text = nbar(2, 11)
        Form3.TextBox55.Text = nbar(1, 11)
        Form3.TextBox56.Text = SecI(12)
        Form3.TextBox57.Text = Area(12)
        Form3.TextBox58.Text = Re(12)
        Form3.TextBox59.Text = nbar(2, 12)
        Form3.TextBox60.Text = nbar(1, 12)
        Form3.TextBox61.Text = SecI(13)
        Form3.TextBox62.Text = Area(13)
        Form3.TextBox63.Text = Re(13)
        Form3.TextBox64.Text = nbar(2, 13)
        Form3.TextBox65.Text = nbar(1, 13)
        Form3.TextBox66.Text = SecI(14)
        Form3.TextBox67.Text = Area(14)
        Form3.TextBox68.Text = Re(14)
        Form3.TextBox69.Text = nbar(2, 14)
        Form3.TextBox70.Text = nbar(1, 14)
        Form3.TextBox71.Text = SecI(15)
        Form3.TextBox72.Text = Area(15)
        Form3.TextBox73.Text = Re(15)
        Form3.TextBox74.Text = nbar(2, 15)
        Form3.TextBox75.Text = nbar(1, 15)
        Form3.TextBox76.Text = SecI(16)
        Form3.TextBox77.Text = Area(16)
        Form3.TextBox78.Text = Re(16)
        Form3.TextBox79.Text = nbar(2, 16)
        Form3.TextBox80.Text = nbar(1, 16)
        Form3.TextBox81.Text = SecI(17)
        Form3.TextBox82.Text = Area(17)
        Form3.TextBox83.Text = Re(17)
        Form3.TextBox84.Text = nbar(2, 17)
        Form3.TextBox85.Text = nbar(1, 17)
        Form3.TextBox86.Text = SecI(18)
        Form3.TextBox87.Text = Area(18)
        Form3.TextBox88.Text = Re(18)
        Form3.TextBox89.Text = nbar(2, 18)
        Form3.TextBox90.Text = nbar(1, 18)
        Form3.TextBox91.Text = SecI(19)
        Form3.TextBox92.Text = Area(19)
        Form3.TextBox93.Text = Re(19)
        Form3.TextBox94.Text = nbar(2, 19)
        Form3.TextBox95.Text = nbar(1, 19)
        Form3.TextBox96.Text = SecI(20)
        Form3.TextBox97.Text = Area(20)
        Form3.TextBox98.Text = Re(20)
        Form3.TextBox99.Text = nbar(2, 20)
        Form3.TextBox100.Text = nbar(1, 20)
        Form3.TextBox101.Text = SecI(21)
        Form3.TextBox102.Text = Area(21)
        Form3.TextBox103.Text = Re(21)
        Form3.TextBox104.Text = nbar(2, 21)
        Form3.TextBox105.Text = nbar(1, 21)
        Form3.TextBox106.Text = SecI(22)
        Form3.TextBox107.Text = Area(22)
        Form3.TextBox108.Text = Re(22)
        Form3.TextBox109.Text = nbar(2, 22)
        Form3.TextBox110.Text = nbar(1, 22)
        Form3.TextBox111.Text = SecI(23)
        Form3.TextBox112.Text = Area(23)
        Form3.TextBox113.Text = Re(23)
        Form3.TextBox114.Text = nbar(2, 23)
        Form3.TextBox115.Text = nbar(1, 23)
        Form3.TextBox116.Text = SecI(24)
        Form3.TextBox117.Text = Area(24)
        Form3.TextBox118.Text = Re(24)
        Form3.TextBox119.Text = nbar(2, 24)
        Form3.TextBox120.Text = nbar(1, 24)
        Form3.TextBox121.Text = SecI(25)
        Form3.TextBox122.Text = Area(25)
        Form3.TextBox123.Text = Re(25)
        Form3.TextBox124.Text = nbar(2, 25)
        Form3.TextBox125.Text = nbar(1, 25)
        Form3.TextBox126.Text = SecI(26)
        Form3.TextBox127.Text = Area(26)
        Form3.TextBox128.Text = Re(26)
        Form3.TextBox129.Text = nbar(2, 26)
        Form3.TextBox130.Text = nbar(1, 26)
        Form3.TextBox131.Text = SecI(27)
        Form3.TextBox132.Text = Area(27)
        Form3.TextBox133.Text = Re(27)
        Form3.TextBox134.Text = nbar(2, 27)
        Form3.TextBox135.Text = nbar(1, 27)
        Form3.TextBox136.Text = SecI(28)
        Form3.TextBox137.Text = Area(28)
        Form3.TextBox138.Text = Re(28)
        Form3.TextBox139.Text = nbar(2, 28)
        Form3.TextBox140.Text = nbar(1, 28)
        Form3.TextBox141.Text = SecI(29)
        Form3.TextBox142.Text = Area(29)
        Form3.TextBox143.Text = Re(29)
        Form3.TextBox144.Text = nbar(2, 29)
        Form3.TextBox145.Text = nbar(1, 29)
        Form3.TextBox146.Text = SecI(30)
        Form3.TextBox147.Text = Area(30)
        Form3.TextBox148.Text = Re(30)
        Form3.TextBox149.Text = nbar(2, 30)
        Form3.TextBox150.Text = nbar(1, 30)
        Form3.TextBox151.Text = SecI(31)
        Form3.TextBox152.Text = Area(31)
        Form3.TextBox153.Text = Re(31)
        Form3.TextBox154.Text = nbar(2, 31)
        Form3.TextBox155.Text = nbar(1, 31)
        Form3.TextBox156.Text = SecI(32)
        Form3.TextBox157.Text = Area(32)
        Form3.TextBox158.Text = Re(32)
        Form3.TextBox159.Text = nbar(2, 32)
        Form3.TextBox160.Text = nbar(1, 32)
        Form3.TextBox161.Text = SecI(33)
        Form3.TextBox162.Text = Area(33)
        Form3.TextBox163.Text = Re(33)
        Form3.TextBox164.Text = nbar(2, 33)
        Form3.TextBox165.Text = nbar(1, 33)
        Form3.TextBox166.Text = SecI(34)
        Form3.TextBox167.Text = Area(34)
        Form3.TextBox168.Text = Re(34)
        Form3.TextBox169.Text = nbar(2, 34)
        Form3.TextBox170.Text = nbar(1, 34)
        Form3.TextBox171.Text = SecI(35)
        Form3.TextBox172.Text = Area(35)
        Form3.TextBox173.Text = Re(35)
        Form3.TextBox174.Text = nbar(2, 35)
        Form3.TextBox175.Text = nbar(1, 35)
        Form3.TextBox176.Text = SecI(36)
        Form3.TextBox177.Text = Area(36)
        Form3.TextBox178.Text = Re(36)
        Form3.TextBox179.Text = nbar(2, 36)
        Form3.TextBox180.Text = nbar(1, 36)
        Form3.TextBox181.Text = SecI(37)
        Form3.TextBox182.Text = Area(37)
        Form3.TextBox183.Text = Re(37)
        Form3.TextBox184.Text = nbar(2, 37)
        Form3.TextBox185.Text = nbar(1, 37)
        Form3.TextBox186.Text = SecI(38)
        Form3.TextBox187.Text = Area(38)
        Form3.TextBox188.Text = Re(38)
        Form3.TextBox189.Text = nbar(2, 38)
        Form3.TextBox190.Text = nbar(1, 38)
        Form3.TextBox191.Text = SecI(39)
        Form3.TextBox192.Text = Area(39)
        Form3.TextBox193.Text = Re(39)
        Form3.TextBox194.Text = nbar(2, 39)
        Form3.TextBox195.Text = nbar(1, 39)
        Form3.TextBox196.Text = SecI(40)
        Form3.TextBox197.Text = Area(40)
        Form3.TextBox198.Text = Re(40)
        Form3.TextBox199.Text = nbar(2, 40)
        Form3.TextBox200.Text = nbar(1, 40)
        Form3.TextBox201.Text = SecI(41)
        Form3.TextBox202.Text = Area(41)
        Form3.TextBox203.Text = Re(41)
        Form3.TextBox204.Text = nbar(2, 41)
        Form3.TextBox205.Text = nbar(1, 41)
        Form3.TextBox206.Text = SecI(42)
        Form3.TextBox207.Text = Area(42)
        Form3.TextBox208.Text = Re(42)
        Form3.TextBox209.Text = nbar(2, 42)
        Form3.TextBox210.Text = nbar(1, 42)
        Form3.TextBox211.Text = SecI(43)
        Form3.TextBox212.Text = Area(43)
        Form3.TextBox213.Text = Re(43)
        Form3.TextBox214.Text = nbar(2, 43)
        Form3.TextBox215.Text = nbar(1, 43)
        Form3.TextBox216.Text = SecI(44)
        Form3.TextBox217.Text = Area(44)
        Form3.TextBox218.Text = Re(44)
        Form3.TextBox219.Text = nbar(2, 44)
        Form3.TextBox220.Text = nbar(1, 44)
        Form3.TextBox221.Text = SecI(45)
        Form3.TextBox222.Text = Area(45)
        Form3.TextBox223.Text = Re(45)
        Form3.TextBox224.Text = nbar(2, 45)
        Form3.TextBox225.Text = nbar(1, 45)
        Form3.TextBox226.Text = SecI(46)
        Form3.TextBox227.Text = Area(46)
        Form3.TextBox228.Text = Re(46)
        Form3.TextBox229.Text = nbar(2, 46)
        Form3.TextBox230.Text = nbar(1, 46)
        Form3.TextBox231.Text = SecI(47)
        Form3.TextBox232.Text = Area(47)
        Form3.TextBox233.Text = Re(47)
        Form3.TextBox234.Text = nbar(2, 47)
        Form3.TextBox235.Text = nbar(1, 47)
        Form3.TextBox236.Text = SecI(48)
        Form3.TextBox237.Text = Area(48)
        Form3.TextBox238.Text = Re(48)
        Form3.TextBox239.Text = nbar(2, 48)
        Form3.TextBox240.Text = nbar(1, 48)
        Form3.TextBox241.Text = SecI(49)
        Form3.TextBox242.Text = Area(49)
        Form3.TextBox243.Text = Re(49)
        Form3.TextBox244.Text = nbar(2, 49)
        Form3.TextBox245.Text = nbar(1, 49)
        Form3.TextBox246.Text = SecI(50)
        Form3.TextBox247.Text = Area(50)
        Form3.TextBox248.Text = Re(50)
        Form3.TextBox249.Text = nbar(2, 50)
        Form3.TextBox250.Text = nbar(1, 50)
        Form3.TextBox251.Text = SecI(51)
        Form3.TextBox252.Text = Area(51)
        Form3.TextBox253.Text = Re(51)
        Form3.TextBox254.Text = nbar(2, 51)
        Form3.TextBox255.Text = nbar(1, 51)
        Form3.TextBox256.Text = nel
    End Sub

End Module
