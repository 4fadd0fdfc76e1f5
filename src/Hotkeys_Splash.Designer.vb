<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hotkeys_Splash
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Splash_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.mTitle = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Splash_Timer
        '
        Me.Splash_Timer.Enabled = True
        Me.Splash_Timer.Interval = 1000
        '
        'mTitle
        '
        Me.mTitle.BackColor = System.Drawing.Color.Transparent
        Me.mTitle.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mTitle.Font = New System.Drawing.Font("Segoe UI", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTitle.Location = New System.Drawing.Point(0, 0)
        Me.mTitle.Name = "mTitle"
        Me.mTitle.Size = New System.Drawing.Size(313, 98)
        Me.mTitle.TabIndex = 0
        Me.mTitle.Text = "TordaRa"
        Me.mTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Hotkeys_Splash
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.img_background
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(313, 98)
        Me.Controls.Add(Me.mTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Hotkeys_Splash"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TordaRa"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Splash_Timer As System.Windows.Forms.Timer
    Friend WithEvents mTitle As System.Windows.Forms.Label
End Class
