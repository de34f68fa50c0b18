''' <summary>
''' Types into the program's own forms as a user does: each assignment to a box's Text or Checked
''' raises the handler that the program wires to it.
''' </summary>
Friend Module Typing
    Public ReadOnly Property F1 As Truss_P.Form1
        Get
            Return Truss_P.My.MyProject.Forms.Form1
        End Get
    End Property

    Public ReadOnly Property F2 As Truss_P.Form2
        Get
            Return Truss_P.My.MyProject.Forms.Form2
        End Get
    End Property

    Public ReadOnly Property F3 As Truss_P.Form3
        Get
            Return Truss_P.My.MyProject.Forms.Form3
        End Get
    End Property

    Public Function Box(form As Form, number As Integer) As TextBox
        Return CType(form.Controls("TextBox" & number), TextBox)
    End Function

    Public Function Check(number As Integer) As CheckBox
        Return CType(F1.Controls("CheckBox" & number), CheckBox)
    End Function

    ''' <summary>Shows Form1 and clicks New, so each test starts from zapvariables' model.</summary>
    Public Sub NewModel()
        F1.Show()
        F1.Button4.PerformClick()
        Gui.Captions.Clear()
    End Sub

    ''' <summary>Node n's row: x, z, Fx, Fz and its two support boxes.</summary>
    Public Sub TypeNode(n As Integer, x As String, z As String, fx As String, fz As String, fixX As Boolean, fixZ As Boolean)
        Box(F1, 4 * n + 1).Text = x
        Box(F1, 4 * n).Text = z
        Box(F1, 4 * n - 1).Text = fx
        Box(F1, 4 * n - 2).Text = fz
        Check(2 * n).Checked = fixX
        Check(2 * n - 1).Checked = fixZ
    End Sub

    ''' <summary>Element k's row in Form3: start node first, as the form requires.</summary>
    Public Sub TypeElement(k As Integer, n1 As Integer, n2 As Integer, Optional inertia As String = "2")
        If k > 1 Then Box(F3, 5 * k).Text = n1
        Box(F3, 5 * k - 1).Text = n2
        Box(F3, 5 * k - 4).Text = inertia
    End Sub

    ''' <summary>
    ''' Nodes 1 (0, 0) and 2 (8, 0) on supports (node 2 on a roller), apex 3 at (4, -3) above them
    ''' (z points down) with a load of 10 downward; bars 1-3, 2-3 (length 5) and 1-2 (length 8).
    ''' By hand: both sloping bars carry -25/3, the base 20/3, and each support pushes up with 5.
    ''' </summary>
    Public Sub TypeTriangle()
        TypeNode(1, "0", "0", "0", "0", True, True)
        TypeNode(2, "8", "0", "0", "0", False, True)
        TypeNode(3, "4", "-3", "0", "10", False, False)
        F1.Button1.PerformClick()
        TypeElement(1, 1, 3)
        TypeElement(2, 2, 3)
        TypeElement(3, 1, 2)
    End Sub
End Module
