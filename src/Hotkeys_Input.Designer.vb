<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hotkeys_Input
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Hotkeys_Input))
        Me.Counter = New System.Windows.Forms.Timer(Me.components)
        Me.Field = New System.Windows.Forms.Panel()
        Me.cmdQuickView = New System.Windows.Forms.LinkLabel()
        Me.pQuickView_Field = New System.Windows.Forms.Panel()
        Me.pQuickView = New System.Windows.Forms.Panel()
        Me.imgQuickView = New System.Windows.Forms.PictureBox()
        Me.List_Name = New System.Windows.Forms.ListBox()
        Me.List_Key = New System.Windows.Forms.ListBox()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdEdit = New System.Windows.Forms.Button()
        Me.Field_Progress = New System.Windows.Forms.ProgressBar()
        Me.mTitle = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Field.SuspendLayout()
        Me.pQuickView_Field.SuspendLayout()
        Me.pQuickView.SuspendLayout()
        CType(Me.imgQuickView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Counter
        '
        Me.Counter.Interval = 10
        '
        'Field
        '
        Me.Field.BackColor = System.Drawing.Color.Transparent
        Me.Field.BackgroundImage = My.Resources.Resources.img_background
        Me.Field.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Field.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Field.Controls.Add(Me.cmdQuickView)
        Me.Field.Controls.Add(Me.PictureBox1)
        Me.Field.Controls.Add(Me.pQuickView_Field)
        Me.Field.Controls.Add(Me.txtInput)
        Me.Field.Controls.Add(Me.cmdCancel)
        Me.Field.Controls.Add(Me.cmdEdit)
        Me.Field.Controls.Add(Me.Field_Progress)
        Me.Field.Controls.Add(Me.mTitle)
        Me.Field.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Field.Location = New System.Drawing.Point(0, 0)
        Me.Field.Name = "Field"
        Me.Field.Size = New System.Drawing.Size(313, 98)
        Me.Field.TabIndex = 0
        '
        'cmdQuickView
        '
        Me.cmdQuickView.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdQuickView.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.cmdQuickView.Location = New System.Drawing.Point(229, 10)
        Me.cmdQuickView.Name = "cmdQuickView"
        Me.cmdQuickView.Size = New System.Drawing.Size(79, 21)
        Me.cmdQuickView.TabIndex = 6
        Me.cmdQuickView.TabStop = True
        Me.cmdQuickView.Text = "Quick View"
        Me.cmdQuickView.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pQuickView_Field
        '
        Me.pQuickView_Field.BackColor = System.Drawing.Color.White
        Me.pQuickView_Field.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pQuickView_Field.Controls.Add(Me.pQuickView)
        Me.pQuickView_Field.Location = New System.Drawing.Point(12, 96)
        Me.pQuickView_Field.Name = "pQuickView_Field"
        Me.pQuickView_Field.Size = New System.Drawing.Size(288, 165)
        Me.pQuickView_Field.TabIndex = 5
        '
        'pQuickView
        '
        Me.pQuickView.Controls.Add(Me.imgQuickView)
        Me.pQuickView.Controls.Add(Me.List_Name)
        Me.pQuickView.Controls.Add(Me.List_Key)
        Me.pQuickView.Location = New System.Drawing.Point(3, 3)
        Me.pQuickView.Name = "pQuickView"
        Me.pQuickView.Size = New System.Drawing.Size(280, 157)
        Me.pQuickView.TabIndex = 0
        '
        'imgQuickView
        '
        Me.imgQuickView.BackgroundImage = My.Resources.Resources.img_key
        Me.imgQuickView.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.imgQuickView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.imgQuickView.Location = New System.Drawing.Point(170, 0)
        Me.imgQuickView.Name = "imgQuickView"
        Me.imgQuickView.Size = New System.Drawing.Size(110, 157)
        Me.imgQuickView.TabIndex = 5
        Me.imgQuickView.TabStop = False
        '
        'List_Name
        '
        Me.List_Name.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_Name.Dock = System.Windows.Forms.DockStyle.Left
        Me.List_Name.FormattingEnabled = True
        Me.List_Name.Location = New System.Drawing.Point(33, 0)
        Me.List_Name.Name = "List_Name"
        Me.List_Name.Size = New System.Drawing.Size(137, 157)
        Me.List_Name.TabIndex = 4
        '
        'List_Key
        '
        Me.List_Key.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.List_Key.Dock = System.Windows.Forms.DockStyle.Left
        Me.List_Key.FormattingEnabled = True
        Me.List_Key.Location = New System.Drawing.Point(0, 0)
        Me.List_Key.Name = "List_Key"
        Me.List_Key.Size = New System.Drawing.Size(33, 157)
        Me.List_Key.TabIndex = 3
        '
        'txtInput
        '
        Me.txtInput.Location = New System.Drawing.Point(319, 7)
        Me.txtInput.Name = "txtInput"
        Me.txtInput.Size = New System.Drawing.Size(100, 22)
        Me.txtInput.TabIndex = 1
        '
        'cmdCancel
        '
        Me.cmdCancel.Image = My.Resources.Resources.ico_cancel
        Me.cmdCancel.Location = New System.Drawing.Point(104, 31)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(85, 25)
        Me.cmdCancel.TabIndex = 3
        Me.cmdCancel.Text = "Cancel"
        Me.cmdCancel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdEdit
        '
        Me.cmdEdit.Image = My.Resources.Resources.ico_edit
        Me.cmdEdit.Location = New System.Drawing.Point(12, 31)
        Me.cmdEdit.Name = "cmdEdit"
        Me.cmdEdit.Size = New System.Drawing.Size(86, 25)
        Me.cmdEdit.TabIndex = 2
        Me.cmdEdit.Text = "Edit Keys"
        Me.cmdEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdEdit.UseVisualStyleBackColor = True
        '
        'Field_Progress
        '
        Me.Field_Progress.Location = New System.Drawing.Point(11, 66)
        Me.Field_Progress.Name = "Field_Progress"
        Me.Field_Progress.Size = New System.Drawing.Size(288, 23)
        Me.Field_Progress.TabIndex = 1
        '
        'mTitle
        '
        Me.mTitle.AutoSize = True
        Me.mTitle.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTitle.Location = New System.Drawing.Point(9, 10)
        Me.mTitle.Name = "mTitle"
        Me.mTitle.Size = New System.Drawing.Size(125, 13)
        Me.mTitle.TabIndex = 0
        Me.mTitle.Text = "Use Combination Now"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.ico_key
        Me.PictureBox1.Location = New System.Drawing.Point(206, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'Hotkeys_Input
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(313, 98)
        Me.ControlBox = False
        Me.Controls.Add(Me.Field)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Hotkeys_Input"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TordaRa"
        Me.TopMost = True
        Me.Field.ResumeLayout(False)
        Me.Field.PerformLayout()
        Me.pQuickView_Field.ResumeLayout(False)
        Me.pQuickView.ResumeLayout(False)
        CType(Me.imgQuickView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Counter As System.Windows.Forms.Timer
    Friend WithEvents Field As System.Windows.Forms.Panel
    Friend WithEvents mTitle As System.Windows.Forms.Label
    Friend WithEvents Field_Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdEdit As System.Windows.Forms.Button
    Friend WithEvents txtInput As System.Windows.Forms.TextBox
    Friend WithEvents pQuickView_Field As System.Windows.Forms.Panel
    Friend WithEvents cmdQuickView As System.Windows.Forms.LinkLabel
    Friend WithEvents pQuickView As System.Windows.Forms.Panel
    Friend WithEvents imgQuickView As System.Windows.Forms.PictureBox
    Friend WithEvents List_Name As System.Windows.Forms.ListBox
    Friend WithEvents List_Key As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
