<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.CboApplicationPathsList = New System.Windows.Forms.ComboBox()
        Me.BtnLoadApplicationPathsList = New System.Windows.Forms.Button()
        Me.BtnGo = New System.Windows.Forms.Button()
        Me.PicEXEIcon = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LblEXEName = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.PicEXEIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CboApplicationPathsList
        '
        Me.CboApplicationPathsList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.CboApplicationPathsList.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.CboApplicationPathsList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CboApplicationPathsList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CboApplicationPathsList.ForeColor = System.Drawing.SystemColors.Info
        Me.CboApplicationPathsList.FormattingEnabled = True
        Me.CboApplicationPathsList.Location = New System.Drawing.Point(22, 15)
        Me.CboApplicationPathsList.MaxDropDownItems = 12
        Me.CboApplicationPathsList.Name = "CboApplicationPathsList"
        Me.CboApplicationPathsList.Size = New System.Drawing.Size(282, 21)
        Me.CboApplicationPathsList.Sorted = True
        Me.CboApplicationPathsList.TabIndex = 0
        '
        'BtnLoadApplicationPathsList
        '
        Me.BtnLoadApplicationPathsList.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.BtnLoadApplicationPathsList.FlatAppearance.BorderSize = 0
        Me.BtnLoadApplicationPathsList.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLoadApplicationPathsList.Image = CType(resources.GetObject("BtnLoadApplicationPathsList.Image"), System.Drawing.Image)
        Me.BtnLoadApplicationPathsList.Location = New System.Drawing.Point(26, 42)
        Me.BtnLoadApplicationPathsList.Name = "BtnLoadApplicationPathsList"
        Me.BtnLoadApplicationPathsList.Size = New System.Drawing.Size(65, 45)
        Me.BtnLoadApplicationPathsList.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.BtnLoadApplicationPathsList, "Load the list of path names from your TXT file.")
        Me.BtnLoadApplicationPathsList.UseVisualStyleBackColor = False
        '
        'BtnGo
        '
        Me.BtnGo.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.BtnGo.FlatAppearance.BorderSize = 0
        Me.BtnGo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnGo.Image = CType(resources.GetObject("BtnGo.Image"), System.Drawing.Image)
        Me.BtnGo.Location = New System.Drawing.Point(139, 42)
        Me.BtnGo.Name = "BtnGo"
        Me.BtnGo.Size = New System.Drawing.Size(56, 45)
        Me.BtnGo.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.BtnGo, "Run the chosen application.")
        Me.BtnGo.UseVisualStyleBackColor = False
        '
        'PicEXEIcon
        '
        Me.PicEXEIcon.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.PicEXEIcon.Location = New System.Drawing.Point(175, 157)
        Me.PicEXEIcon.Name = "PicEXEIcon"
        Me.PicEXEIcon.Size = New System.Drawing.Size(35, 35)
        Me.PicEXEIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicEXEIcon.TabIndex = 4
        Me.PicEXEIcon.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PicEXEIcon, "This window will display the icon associated with the executable file selected.")
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip1.ToolTipTitle = "STEM CELL File Loader"
        '
        'LblEXEName
        '
        Me.LblEXEName.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.LblEXEName.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEXEName.ForeColor = System.Drawing.Color.Red
        Me.LblEXEName.Location = New System.Drawing.Point(84, 117)
        Me.LblEXEName.Name = "LblEXEName"
        Me.LblEXEName.Size = New System.Drawing.Size(216, 31)
        Me.LblEXEName.TabIndex = 6
        Me.LblEXEName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.LblEXEName, "This panel will give the name of the executable file (the file extension will not " &
        "be shown)")
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.BtnExit.FlatAppearance.BorderSize = 0
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Image = CType(resources.GetObject("BtnExit.Image"), System.Drawing.Image)
        Me.BtnExit.Location = New System.Drawing.Point(243, 42)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(56, 45)
        Me.BtnExit.TabIndex = 9
        Me.ToolTip1.SetToolTip(Me.BtnExit, "Quit")
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(87, 90)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(213, 27)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Your current selection is:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Location = New System.Drawing.Point(206, 178)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 23)
        Me.Label1.TabIndex = 10
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(20, Byte), Integer))
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(22, 118)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(85, 80)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "This window will display the icon associated with the executable file selected.")
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(328, 212)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PicEXEIcon)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LblEXEName)
        Me.Controls.Add(Me.BtnGo)
        Me.Controls.Add(Me.BtnLoadApplicationPathsList)
        Me.Controls.Add(Me.CboApplicationPathsList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimumSize = New System.Drawing.Size(184, 145)
        Me.Name = "Form1"
        Me.Text = "STEM Cell - File Loader"
        Me.TopMost = True
        CType(Me.PicEXEIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents CboApplicationPathsList As ComboBox
    Friend WithEvents BtnLoadApplicationPathsList As Button
    Friend WithEvents BtnGo As Button
    Friend WithEvents PicEXEIcon As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents LblEXEName As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents BtnExit As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents PictureBox1 As PictureBox
End Class
