''' <summary>
''' Checks the form's button and style handlers without user input. It calls protected Control
''' methods through reflection to raise events, then compares images by their top-left pixel only.
''' </summary>
Public Class MainFormTest

    ''' <summary>
    ''' Events cannot be raised from outside a control, so this invokes its non-public instance OnX
    ''' method, which fires the handlers.
    ''' </summary>
    Private Shared Sub Raise(control As Control, method As String)
        GetType(Control).GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Only pixel (0,0) is compared, so images that match there but differ elsewhere still pass.
    ''' Both images must be Bitmaps.
    ''' </summary>
    Private Shared Sub AssertSameImage(expected As Image, actual As Image)
        Assert.Equal(CType(expected, Bitmap).GetPixel(0, 0), CType(actual, Bitmap).GetPixel(0, 0))
    End Sub

    <Fact>
    Public Sub CloseButtonHoversAndClosesTheWindow()
        Using form As New MainForm()
            ' The form is shown so that Close disposes it, which the final assertion relies on.
            form.Show()
            Raise(form.CloseButton, "OnMouseEnter")
            AssertSameImage(My.Resources.close2, form.CloseButton.Image)
            Raise(form.CloseButton, "OnMouseLeave")
            AssertSameImage(My.Resources.close, form.CloseButton.Image)
            Raise(form.CloseButton, "OnClick")
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub MinimizeButtonHoversAndMinimizesTheWindow()
        Using form As New MainForm()
            Raise(form.MinimizeButton, "OnMouseEnter")
            AssertSameImage(My.Resources.minimize2, form.MinimizeButton.Image)
            Raise(form.MinimizeButton, "OnMouseLeave")
            AssertSameImage(My.Resources.minimize, form.MinimizeButton.Image)
            Raise(form.MinimizeButton, "OnClick")
            Assert.Equal(FormWindowState.Minimized, form.WindowState)
        End Using
    End Sub

    <Fact>
    Public Sub ChosenStyleBecomesTheBackground()
        Using form As New MainForm()
            form.Show()
            ' Showing the form runs Load, which selects the first item. This assumes that item is
            ' "aqua".
            Assert.Equal("aqua", form.StyleBox.Text)
            AssertSameImage(My.Resources.style4_aqua, form.BackgroundImage)
            ' Setting Text selects the matching item, which raises SelectedIndexChanged and swaps
            ' the background.
            form.StyleBox.Text = "red"
            AssertSameImage(My.Resources.style4_red, form.BackgroundImage)
            form.StyleBox.Text = "violet"
            AssertSameImage(My.Resources.style4_violet, form.BackgroundImage)
        End Using
    End Sub
End Class
