' Paints the header panel with a near-horizontal gradient and, when Install is clicked, starts
' Setup.exe from the application's startup folder.
Imports System.Drawing.Drawing2D
Public Class frmInstall

    Public FirstGradientColor As Color = Color.Black
    Public SecondGradientColor As Color = Color.Maroon


    Public AppPath = Application.StartupPath

    Private Sub PanelHead_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelHead.Paint


        Dim LGBrush As New Drawing2D.LinearGradientBrush(New Rectangle(0, 0, Me.PanelHead.Width, Me.PanelHead.Height), FirstGradientColor, SecondGradientColor, 1.0F, False)
        ' The fill starts at x=1 and is one pixel smaller each way, so the leftmost column and
        ' bottom row keep the panel's own background.
        e.Graphics.FillRectangle(LGBrush, New Rectangle(1, 0, Me.PanelHead.Width - 1, Me.PanelHead.Height - 1))
        ' A new brush is built on each paint, so changes to the two color fields show on the next
        ' repaint.
        LGBrush.Dispose()


    End Sub

    Private Sub btnInstall_Click(sender As Object, e As System.EventArgs) Handles btnInstall.Click
        ' Setup.exe must sit beside the launcher; if it is missing, say so instead of crashing.
        Try
            Process.Start(AppPath & "\Setup.exe")
        Catch ex As System.ComponentModel.Win32Exception
            MessageBox.Show(ex.Message & ": " & AppPath & "\Setup.exe", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
