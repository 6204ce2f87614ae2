<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProfile
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbProfileImage = New System.Windows.Forms.PictureBox
        Me.lblName = New System.Windows.Forms.Label
        Me.lblScreenName = New System.Windows.Forms.Label
        Me.lblLocation = New System.Windows.Forms.Label
        Me.lblDescription = New System.Windows.Forms.Label
        Me.lblFollowers = New System.Windows.Forms.Label
        Me.lblFriends = New System.Windows.Forms.Label
        CType(Me.pbProfileImage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbProfileImage
        '
        Me.pbProfileImage.Location = New System.Drawing.Point(12, 12)
        Me.pbProfileImage.Name = "pbProfileImage"
        Me.pbProfileImage.Size = New System.Drawing.Size(73, 73)
        Me.pbProfileImage.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        '
        'lblName
        '
        Me.lblName.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblName.Location = New System.Drawing.Point(96, 12)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(276, 20)
        '
        'lblScreenName
        '
        Me.lblScreenName.Location = New System.Drawing.Point(96, 36)
        Me.lblScreenName.Name = "lblScreenName"
        Me.lblScreenName.Size = New System.Drawing.Size(276, 16)
        '
        'lblLocation
        '
        Me.lblLocation.Location = New System.Drawing.Point(96, 56)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(276, 16)
        '
        'lblDescription
        '
        Me.lblDescription.Location = New System.Drawing.Point(12, 96)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(360, 48)
        '
        'lblFollowers
        '
        Me.lblFollowers.Location = New System.Drawing.Point(12, 152)
        Me.lblFollowers.Name = "lblFollowers"
        Me.lblFollowers.Size = New System.Drawing.Size(170, 16)
        '
        'lblFriends
        '
        Me.lblFriends.Location = New System.Drawing.Point(190, 152)
        Me.lblFriends.Name = "lblFriends"
        Me.lblFriends.Size = New System.Drawing.Size(182, 16)
        '
        'frmProfile
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 180)
        Me.Controls.Add(Me.pbProfileImage)
        Me.Controls.Add(Me.lblName)
        Me.Controls.Add(Me.lblScreenName)
        Me.Controls.Add(Me.lblLocation)
        Me.Controls.Add(Me.lblDescription)
        Me.Controls.Add(Me.lblFollowers)
        Me.Controls.Add(Me.lblFriends)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmProfile"
        Me.Text = "User Profile"
        CType(Me.pbProfileImage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbProfileImage As System.Windows.Forms.PictureBox
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents lblScreenName As System.Windows.Forms.Label
    Friend WithEvents lblLocation As System.Windows.Forms.Label
    Friend WithEvents lblDescription As System.Windows.Forms.Label
    Friend WithEvents lblFollowers As System.Windows.Forms.Label
    Friend WithEvents lblFriends As System.Windows.Forms.Label
End Class
