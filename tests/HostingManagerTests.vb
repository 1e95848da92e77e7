''' <summary>
''' Checks that application startup picks the shared Form2 instance as its main form with the
''' expected title, image sizes, background, custom icon and fixed border, and that each listed
''' resource image loads; the nested subclass exposes the protected startup hook so a test can call
''' it directly.
''' </summary>
Public Class HostingManagerTests

    ' Reaches the start's OnCreateMainForm as the application framework calls it.
    Private Class StartedApplication
        Inherits My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            ' Returns whatever main form the hook just assigned.
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartOpensTheAboutWindow()
        ' Assigning to Form2 narrows the returned Form, so a different main form type fails here
        ' with a cast error.
        Dim form As Form2 = New StartedApplication().CreateMainForm()

        Assert.Same(My.Forms.Form2, form)
        Assert.Equal("درباره ما", form.Text)
        Assert.Equal(New Size(346, 230), form.PictureBox1.Image.Size)
        Assert.Equal(New Size(346, 59), form.PictureBox2.Image.Size)
        Assert.NotNull(form.BackgroundImage)
        ' A new Form carries the default icon, so differing proves a custom icon was set.
        Assert.NotSame(New Form().Icon, form.Icon)
        Assert.Equal(FormBorderStyle.FixedSingle, form.FormBorderStyle)
    End Sub

    <Fact>
    Public Sub EachResourceImageLoads()
        For Each image In {My.Resources._031222, My.Resources.add, My.Resources.bg21, My.Resources.bg4, My.Resources.large_icons, My.Resources.soltetia}
            Assert.NotNull(image)
        Next
    End Sub
End Class
