' Stand-in for Infragistics' desktop alert (Infragistics.Win.Misc), which can't be had here: a small
' window at the bottom right of the screen that shows a caption, a text and an image, plays the
' sound where the machine can, and closes by itself.
Imports System.IO
Imports System.Media

Namespace Infragistics.Win.Misc

    Public Class UltraDesktopAlertShowWindowInfo
        Public Sub New(ByVal caption As String, ByVal text As String)
            Me.Caption = caption
            Me.Text = text
        End Sub

        Public Property Caption As String
        Public Property Text As String
        Public Property Image As Image
        Public Property Sound As Stream
    End Class

    Public Class UltraDesktopAlert
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        ''' <summary>How long an alert stays, in milliseconds.</summary>
        Private Const ShowFor As Integer = 5000

        Public Sub Show(ByVal info As UltraDesktopAlertShowWindowInfo)
            Dim window As New Form With {.FormBorderStyle = FormBorderStyle.FixedToolWindow, .ShowInTaskbar = False, .TopMost = True,
                .StartPosition = FormStartPosition.Manual, .Size = New Size(320, 120), .Text = info.Caption}
            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            window.Location = New Point(area.Right - window.Width - 8, area.Bottom - window.Height - 8)
            window.Controls.Add(New Label With {.Dock = DockStyle.Fill, .Text = info.Text, .Padding = New Padding(4)})
            window.Controls.Add(New PictureBox With {.Dock = DockStyle.Left, .Width = 40, .Image = info.Image, .SizeMode = PictureBoxSizeMode.CenterImage})
            Dim closer As New Timer With {.Interval = ShowFor}
            AddHandler closer.Tick, Sub()
                                        closer.Dispose()
                                        window.Close()
                                    End Sub
            window.Show()
            closer.Start()
            Try
                If info.Sound IsNot Nothing Then Call New SoundPlayer(info.Sound).Play()
            Catch ex As Exception
            End Try
        End Sub
    End Class

End Namespace
