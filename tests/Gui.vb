''' <summary>
''' Runs test code on one thread, because the program's default forms (My.Forms) belong to the
''' thread that first uses them. A timer on that thread closes every message box that opens
''' and keeps its caption in Captions, so no test waits for a click; a test that still does not
''' return fails after two minutes.
''' </summary>
Friend Module Gui
    Private ReadOnly work As New BlockingCollection(Of Action)
    Private closer As System.Windows.Forms.Timer
    Public ReadOnly Captions As New List(Of String)

    Sub New()
        Dim t As New Thread(Sub()
                                closer = New System.Windows.Forms.Timer With {.Interval = 50}
                                AddHandler closer.Tick, AddressOf CloseBoxes
                                closer.Start()
                                For Each a In work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
    End Sub

    Private Sub CloseBoxes(sender As Object, e As EventArgs)
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name.Contains("MessageBox") Then
                Captions.Add(f.Text)
                f.Close()
            End If
        Next
    End Sub

    Public Sub Run(action As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             action()
                         Catch ex As Exception
                             failure = ExceptionDispatchInfo.Capture(ex)
                         End Try
                         done.Set()
                     End Sub)
            If Not done.Wait(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("The program did not return to the test.")
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub
End Module
