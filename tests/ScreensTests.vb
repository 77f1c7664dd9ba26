Imports 自制工具

Public Class ScreensTests
    ''' <summary>
    ''' Every Form and UserControl of 自制工具 is created, shown and closed.
    ''' </summary>
    <Fact>
    Public Sub EveryScreenOpensAndCloses()
        Dim screens = GetType(SwAddin).Assembly.GetTypes().
            Where(Function(t) Not t.IsAbstract AndAlso (t.IsSubclassOf(GetType(Form)) OrElse t.IsSubclassOf(GetType(UserControl)))).
            OrderBy(Function(t) t.FullName).ToList()
        Assert.NotEmpty(screens)
        For Each t In screens
            Dim screen = CType(Activator.CreateInstance(t, True), Control)
            Dim form = TryCast(screen, Form)
            If form Is Nothing Then
                form = New Form()
                form.Controls.Add(screen)
            End If
            form.Show()
            Application.DoEvents()
            form.Close()
            form.Dispose()
        Next
    End Sub

    ''' <summary>
    ''' CaptureImageTool covers the primary screen, with the screen's capture as its background.
    ''' </summary>
    <Fact>
    Public Sub CaptureImageToolCoversThePrimaryScreenWithItsCapture()
        Using tool As New CaptureImageTool()
            Assert.Equal(Screen.PrimaryScreen.Bounds, tool.Bounds)
            Assert.Equal(Screen.PrimaryScreen.Bounds.Size, tool.BackgroundImage.Size)
        End Using
    End Sub
End Class
