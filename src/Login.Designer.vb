<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Login))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LblBuild = New System.Windows.Forms.Label()
        Me.BtnOK = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCallSign = New System.Windows.Forms.TextBox()
        Me.TxtGrid = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RtbKegiatan = New System.Windows.Forms.RichTextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BtnAboutUs = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtHomeCall = New System.Windows.Forms.TextBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(763, 392)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 27
        Me.PictureBox1.TabStop = False
        '
        'LblBuild
        '
        Me.LblBuild.AutoSize = True
        Me.LblBuild.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBuild.Location = New System.Drawing.Point(13, 372)
        Me.LblBuild.Name = "LblBuild"
        Me.LblBuild.Size = New System.Drawing.Size(30, 13)
        Me.LblBuild.TabIndex = 26
        Me.LblBuild.Text = "Build"
        '
        'BtnOK
        '
        Me.BtnOK.Location = New System.Drawing.Point(173, 348)
        Me.BtnOK.Name = "BtnOK"
        Me.BtnOK.Size = New System.Drawing.Size(75, 23)
        Me.BtnOK.TabIndex = 26
        Me.BtnOK.Text = "Enter"
        Me.BtnOK.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 198)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 20)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Your Call "
        '
        'TxtCallSign
        '
        Me.TxtCallSign.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtCallSign.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCallSign.Location = New System.Drawing.Point(131, 195)
        Me.TxtCallSign.MaxLength = 10
        Me.TxtCallSign.Name = "TxtCallSign"
        Me.TxtCallSign.Size = New System.Drawing.Size(129, 26)
        Me.TxtCallSign.TabIndex = 22
        '
        'TxtGrid
        '
        Me.TxtGrid.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGrid.Location = New System.Drawing.Point(131, 223)
        Me.TxtGrid.MaxLength = 6
        Me.TxtGrid.Name = "TxtGrid"
        Me.TxtGrid.Size = New System.Drawing.Size(129, 26)
        Me.TxtGrid.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 226)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(109, 20)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Grid Locator"
        '
        'RtbKegiatan
        '
        Me.RtbKegiatan.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbKegiatan.Location = New System.Drawing.Point(131, 283)
        Me.RtbKegiatan.MaxLength = 100
        Me.RtbKegiatan.Name = "RtbKegiatan"
        Me.RtbKegiatan.Size = New System.Drawing.Size(209, 59)
        Me.RtbKegiatan.TabIndex = 25
        Me.RtbKegiatan.Text = ""
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 282)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 20)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "Kegiatan"
        '
        'BtnAboutUs
        '
        Me.BtnAboutUs.BackColor = System.Drawing.Color.Orange
        Me.BtnAboutUs.Font = New System.Drawing.Font("Californian FB", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAboutUs.Location = New System.Drawing.Point(12, 319)
        Me.BtnAboutUs.Name = "BtnAboutUs"
        Me.BtnAboutUs.Size = New System.Drawing.Size(75, 23)
        Me.BtnAboutUs.TabIndex = 32
        Me.BtnAboutUs.Text = "About Us"
        Me.BtnAboutUs.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(16, 254)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 20)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Operator"
        '
        'TxtHomeCall
        '
        Me.TxtHomeCall.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtHomeCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHomeCall.Location = New System.Drawing.Point(131, 251)
        Me.TxtHomeCall.MaxLength = 10
        Me.TxtHomeCall.Name = "TxtHomeCall"
        Me.TxtHomeCall.Size = New System.Drawing.Size(129, 26)
        Me.TxtHomeCall.TabIndex = 24
        '
        'Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.ClientSize = New System.Drawing.Size(763, 392)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TxtHomeCall)
        Me.Controls.Add(Me.BtnAboutUs)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.RtbKegiatan)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtGrid)
        Me.Controls.Add(Me.LblBuild)
        Me.Controls.Add(Me.BtnOK)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtCallSign)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Login"
        Me.Text = "Login to iLog"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents LblBuild As Label
    Friend WithEvents BtnOK As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtCallSign As TextBox
    Friend WithEvents TxtGrid As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents RtbKegiatan As RichTextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents BtnAboutUs As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents TxtHomeCall As TextBox
End Class
