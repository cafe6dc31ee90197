' Windows Forms under Mono is not safe to drive from two test threads at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    <Fact>
    Public Sub OpensWithResourcesAndPaintsGradientPanel()
        Using form As New frmInstall()
            Dim panel As Control = form.Controls("PanelHead")
            Assert.Equal(New Size(179, 197), CType(panel.Controls("PictureBox1"), PictureBox).Image.Size)
            Assert.NotNull(form.Icon)
            form.Show()
            Using shot As New Bitmap(panel.Width, panel.Height)
                panel.DrawToBitmap(shot, New Rectangle(0, 0, panel.Width, panel.Height))
                Dim left As Color = shot.GetPixel(2, panel.Height \ 2)
                Dim right As Color = shot.GetPixel(panel.Width - 2, panel.Height \ 2)
                ' Black at the left edge, near maroon (128, 0, 0) at the right.
                Assert.InRange(CInt(left.R) + left.G + left.B, 0, 20)
                Assert.InRange(CInt(right.R), 100, 128)
                Assert.Equal(0, CInt(right.G) + right.B)
            End Using
        End Using
    End Sub
End Class
