''' <summary>
''' Drives a window's own close and minimize buttons and its background style. Each button swaps to
''' a highlighted image on mouse enter and back on leave, then closes or minimizes the form when
''' clicked. The background comes from a resource named after the item picked in the style box.
''' </summary>
Public Class MainForm

    Private Sub MainForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Selecting the first item raises SelectedIndexChanged, so the background is set before
        ' the form first appears.
        StyleBox.SelectedIndex = 0
    End Sub

    Private Sub CloseButton_MouseEnter(sender As Object, e As EventArgs) Handles CloseButton.MouseEnter
        CloseButton.Image = My.Resources.close2
    End Sub

    Private Sub CloseButton_MouseLeave(sender As Object, e As EventArgs) Handles CloseButton.MouseLeave
        CloseButton.Image = My.Resources.close
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Close()
    End Sub

    Private Sub MinimizeButton_MouseEnter(sender As Object, e As EventArgs) Handles MinimizeButton.MouseEnter
        MinimizeButton.Image = My.Resources.minimize2
    End Sub

    Private Sub MinimizeButton_MouseLeave(sender As Object, e As EventArgs) Handles MinimizeButton.MouseLeave
        MinimizeButton.Image = My.Resources.minimize
    End Sub

    Private Sub MinimizeButton_Click(sender As Object, e As EventArgs) Handles MinimizeButton.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub StyleBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles StyleBox.SelectedIndexChanged
        ' The resource name is "style4_" plus the item text, so "red" gives "style4_red". If no
        ' resource has that name, GetObject returns Nothing and the background is cleared.
        BackgroundImage = CType(My.Resources.ResourceManager.GetObject("style4_" & StyleBox.Text, My.Resources.Culture), Image)
    End Sub
End Class
