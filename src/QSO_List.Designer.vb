<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class QSO_List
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
        Me.LvQSO = New System.Windows.Forms.ListView()
        Me.BtnAdd = New System.Windows.Forms.Button()
        Me.BtnEdit = New System.Windows.Forms.Button()
        Me.BtnADIF2CAB = New System.Windows.Forms.Button()
        Me.BtnFileMgmt = New System.Windows.Forms.Button()
        Me.BtnMyAddress = New System.Windows.Forms.Button()
        Me.BtnPetunjukPrint = New System.Windows.Forms.Button()
        Me.BtnReport = New System.Windows.Forms.Button()
        Me.BtnPremium = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LvQSO
        '
        Me.LvQSO.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LvQSO.FullRowSelect = True
        Me.LvQSO.GridLines = True
        Me.LvQSO.HideSelection = False
        Me.LvQSO.Location = New System.Drawing.Point(12, 12)
        Me.LvQSO.MultiSelect = False
        Me.LvQSO.Name = "LvQSO"
        Me.LvQSO.Size = New System.Drawing.Size(860, 400)
        Me.LvQSO.TabIndex = 0
        Me.LvQSO.UseCompatibleStateImageBehavior = False
        Me.LvQSO.View = System.Windows.Forms.View.Details
        '
        'BtnAdd
        '
        Me.BtnAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnAdd.Location = New System.Drawing.Point(12, 422)
        Me.BtnAdd.Name = "BtnAdd"
        Me.BtnAdd.Size = New System.Drawing.Size(100, 28)
        Me.BtnAdd.TabIndex = 1
        Me.BtnAdd.Text = "Add"
        Me.BtnAdd.UseVisualStyleBackColor = True
        '
        'BtnEdit
        '
        Me.BtnEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnEdit.Location = New System.Drawing.Point(118, 422)
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(100, 28)
        Me.BtnEdit.TabIndex = 2
        Me.BtnEdit.Text = "Edit"
        Me.BtnEdit.UseVisualStyleBackColor = True
        '
        'BtnADIF2CAB
        '
        Me.BtnADIF2CAB.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnADIF2CAB.Location = New System.Drawing.Point(224, 422)
        Me.BtnADIF2CAB.Name = "BtnADIF2CAB"
        Me.BtnADIF2CAB.Size = New System.Drawing.Size(100, 28)
        Me.BtnADIF2CAB.TabIndex = 3
        Me.BtnADIF2CAB.Text = "ADIF2CAB"
        Me.BtnADIF2CAB.UseVisualStyleBackColor = True
        '
        'BtnFileMgmt
        '
        Me.BtnFileMgmt.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnFileMgmt.Location = New System.Drawing.Point(330, 422)
        Me.BtnFileMgmt.Name = "BtnFileMgmt"
        Me.BtnFileMgmt.Size = New System.Drawing.Size(100, 28)
        Me.BtnFileMgmt.TabIndex = 4
        Me.BtnFileMgmt.Text = "File"
        Me.BtnFileMgmt.UseVisualStyleBackColor = True
        '
        'BtnMyAddress
        '
        Me.BtnMyAddress.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnMyAddress.Location = New System.Drawing.Point(436, 422)
        Me.BtnMyAddress.Name = "BtnMyAddress"
        Me.BtnMyAddress.Size = New System.Drawing.Size(100, 28)
        Me.BtnMyAddress.TabIndex = 5
        Me.BtnMyAddress.Text = "My Address"
        Me.BtnMyAddress.UseVisualStyleBackColor = True
        '
        'BtnPetunjukPrint
        '
        Me.BtnPetunjukPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnPetunjukPrint.Location = New System.Drawing.Point(542, 422)
        Me.BtnPetunjukPrint.Name = "BtnPetunjukPrint"
        Me.BtnPetunjukPrint.Size = New System.Drawing.Size(100, 28)
        Me.BtnPetunjukPrint.TabIndex = 6
        Me.BtnPetunjukPrint.Text = "Petunjuk Print"
        Me.BtnPetunjukPrint.UseVisualStyleBackColor = True
        '
        'BtnReport
        '
        Me.BtnReport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnReport.Location = New System.Drawing.Point(648, 422)
        Me.BtnReport.Name = "BtnReport"
        Me.BtnReport.Size = New System.Drawing.Size(100, 28)
        Me.BtnReport.TabIndex = 7
        Me.BtnReport.Text = "Report"
        Me.BtnReport.UseVisualStyleBackColor = True
        '
        'BtnPremium
        '
        Me.BtnPremium.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnPremium.Location = New System.Drawing.Point(754, 422)
        Me.BtnPremium.Name = "BtnPremium"
        Me.BtnPremium.Size = New System.Drawing.Size(118, 28)
        Me.BtnPremium.TabIndex = 8
        Me.BtnPremium.Text = "Premium Request"
        Me.BtnPremium.UseVisualStyleBackColor = True
        '
        'QSO_List
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 461)
        Me.Controls.Add(Me.BtnPremium)
        Me.Controls.Add(Me.BtnReport)
        Me.Controls.Add(Me.BtnPetunjukPrint)
        Me.Controls.Add(Me.BtnMyAddress)
        Me.Controls.Add(Me.BtnFileMgmt)
        Me.Controls.Add(Me.BtnADIF2CAB)
        Me.Controls.Add(Me.BtnEdit)
        Me.Controls.Add(Me.BtnAdd)
        Me.Controls.Add(Me.LvQSO)
        Me.Name = "QSO_List"
        Me.Text = "QSO List"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LvQSO As ListView
    Friend WithEvents BtnAdd As Button
    Friend WithEvents BtnEdit As Button
    Friend WithEvents BtnADIF2CAB As Button
    Friend WithEvents BtnFileMgmt As Button
    Friend WithEvents BtnMyAddress As Button
    Friend WithEvents BtnPetunjukPrint As Button
    Friend WithEvents BtnReport As Button
    Friend WithEvents BtnPremium As Button
End Class
