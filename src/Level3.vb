''' <summary>
''' A cursor-guiding form: when built, and whenever the pointer enters Panel1 or any listed label,
''' the mouse cursor jumps back to a fixed start point, while Button1 opens the Спасибо form.
''' </summary>
Public Class Level3

    '''Forms methods
    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        MovetoStart()
    End Sub
    Private Sub MovetoStart()
        Dim startPoint As Point = Me.Panel1.Location
        ' Location is in form client coordinates, so the point is shifted 10 pixels into the panel
        ' (for example (20,30) becomes (30,40)) and then converted with PointToScreen, because
        ' Cursor.Position uses screen coordinates.
        startPoint.Offset(10, 10)
        Cursor.Position = Me.PointToScreen(startPoint)
    End Sub
    ''' <summary>
    ''' Each handled control counts as a wall: entering one sends the cursor back to the start.
    ''' </summary>
    Private Sub Wall_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.MouseEnter, Label14.MouseEnter, Label13.MouseEnter, Label12.MouseEnter, Label11.MouseEnter, Label10.MouseEnter, Label9.MouseEnter, Label8.MouseEnter, Label7.MouseEnter, Label6.MouseEnter, Label5.MouseEnter, Label4.MouseEnter, Label3.MouseEnter, Label2.MouseEnter, Label1.MouseEnter, Label35.MouseEnter
        MovetoStart()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Спасибо.Show()
    End Sub
    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub
End Class
