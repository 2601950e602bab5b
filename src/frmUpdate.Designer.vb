<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmUpdate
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmUpdate))
        Me.tlpButtons = New System.Windows.Forms.TableLayoutPanel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnOK = New System.Windows.Forms.Button
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.lblCurrentVersionNo = New System.Windows.Forms.Label
        Me.lblCurrentVersion = New System.Windows.Forms.Label
        Me.lblAvailableVersion = New System.Windows.Forms.Label
        Me.lblAvailableVersionNo = New System.Windows.Forms.Label
        Me.picIcon = New System.Windows.Forms.PictureBox
        Me.lblLanguages = New System.Windows.Forms.Label
        Me.picHline2 = New System.Windows.Forms.PictureBox
        Me.lvwLanguages = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.tlpLanguages = New System.Windows.Forms.TableLayoutPanel
        Me.picLanguage = New System.Windows.Forms.PictureBox
        Me.cboLanguage = New System.Windows.Forms.ComboBox
        Me.lblUserInterface = New System.Windows.Forms.Label
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.tlpButtons.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picHline2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tlpLanguages.SuspendLayout()
        CType(Me.picLanguage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tlpButtons
        '
        Me.tlpButtons.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpButtons.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(208, Byte), Integer))
        Me.tlpButtons.ColumnCount = 2
        Me.tlpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpButtons.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpButtons.Controls.Add(Me.btnCancel, 1, 0)
        Me.tlpButtons.Controls.Add(Me.btnOK, 0, 0)
        Me.tlpButtons.Location = New System.Drawing.Point(61, 155)
        Me.tlpButtons.Name = "tlpButtons"
        Me.tlpButtons.RowCount = 1
        Me.tlpButtons.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpButtons.Size = New System.Drawing.Size(163, 29)
        Me.tlpButtons.TabIndex = 1
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Transparent
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnCancel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnCancel.Location = New System.Drawing.Point(85, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "&Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.Color.Transparent
        Me.btnOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnOK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btnOK.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.btnOK.Location = New System.Drawing.Point(3, 3)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(75, 23)
        Me.btnOK.TabIndex = 1
        Me.btnOK.Text = "&Download"
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.lblCurrentVersionNo, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblCurrentVersion, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblAvailableVersion, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.lblAvailableVersionNo, 1, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(16, 12)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(116, 26)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'lblCurrentVersionNo
        '
        Me.lblCurrentVersionNo.AutoSize = True
        Me.lblCurrentVersionNo.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentVersionNo.Location = New System.Drawing.Point(100, 0)
        Me.lblCurrentVersionNo.Name = "lblCurrentVersionNo"
        Me.lblCurrentVersionNo.Size = New System.Drawing.Size(13, 13)
        Me.lblCurrentVersionNo.TabIndex = 4
        Me.lblCurrentVersionNo.Text = "1"
        '
        'lblCurrentVersion
        '
        Me.lblCurrentVersion.AutoSize = True
        Me.lblCurrentVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentVersion.Location = New System.Drawing.Point(3, 0)
        Me.lblCurrentVersion.Name = "lblCurrentVersion"
        Me.lblCurrentVersion.Size = New System.Drawing.Size(82, 13)
        Me.lblCurrentVersion.TabIndex = 3
        Me.lblCurrentVersion.Text = "Current Version:"
        '
        'lblAvailableVersion
        '
        Me.lblAvailableVersion.AutoSize = True
        Me.lblAvailableVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblAvailableVersion.Location = New System.Drawing.Point(3, 13)
        Me.lblAvailableVersion.Name = "lblAvailableVersion"
        Me.lblAvailableVersion.Size = New System.Drawing.Size(91, 13)
        Me.lblAvailableVersion.TabIndex = 5
        Me.lblAvailableVersion.Text = "Available Version:"
        '
        'lblAvailableVersionNo
        '
        Me.lblAvailableVersionNo.AutoSize = True
        Me.lblAvailableVersionNo.BackColor = System.Drawing.Color.Transparent
        Me.lblAvailableVersionNo.Location = New System.Drawing.Point(100, 13)
        Me.lblAvailableVersionNo.Name = "lblAvailableVersionNo"
        Me.lblAvailableVersionNo.Size = New System.Drawing.Size(13, 13)
        Me.lblAvailableVersionNo.TabIndex = 6
        Me.lblAvailableVersionNo.Text = "1"
        '
        'picIcon
        '
        Me.picIcon.BackColor = System.Drawing.Color.Transparent
        Me.picIcon.Image = CType(resources.GetObject("picIcon.Image"), System.Drawing.Image)
        Me.picIcon.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picIcon.Location = New System.Drawing.Point(183, 10)
        Me.picIcon.Name = "picIcon"
        Me.picIcon.Size = New System.Drawing.Size(32, 32)
        Me.picIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picIcon.TabIndex = 5
        Me.picIcon.TabStop = False
        '
        'lblLanguages
        '
        Me.lblLanguages.AutoSize = True
        Me.lblLanguages.BackColor = System.Drawing.Color.Transparent
        Me.lblLanguages.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(70, Byte), Integer), CType(CType(213, Byte), Integer))
        Me.lblLanguages.Location = New System.Drawing.Point(13, 53)
        Me.lblLanguages.Name = "lblLanguages"
        Me.lblLanguages.Size = New System.Drawing.Size(112, 13)
        Me.lblLanguages.TabIndex = 6
        Me.lblLanguages.Text = "Additional Languages:"
        '
        'picHline2
        '
        Me.picHline2.Image = Global.PasteCopy.My.Resources.Resources.Image_hLine
        Me.picHline2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.picHline2.Location = New System.Drawing.Point(13, 60)
        Me.picHline2.Name = "picHline2"
        Me.picHline2.Size = New System.Drawing.Size(206, 1)
        Me.picHline2.TabIndex = 52
        Me.picHline2.TabStop = False
        '
        'lvwLanguages
        '
        Me.lvwLanguages.CheckBoxes = True
        Me.lvwLanguages.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1})
        Me.lvwLanguages.Dock = System.Windows.Forms.DockStyle.Right
        Me.lvwLanguages.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lvwLanguages.Location = New System.Drawing.Point(47, 3)
        Me.lvwLanguages.Name = "lvwLanguages"
        Me.lvwLanguages.Size = New System.Drawing.Size(153, 40)
        Me.lvwLanguages.TabIndex = 53
        Me.lvwLanguages.UseCompatibleStateImageBehavior = False
        Me.lvwLanguages.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Width = 106
        '
        'tlpLanguages
        '
        Me.tlpLanguages.BackColor = System.Drawing.Color.Transparent
        Me.tlpLanguages.ColumnCount = 2
        Me.tlpLanguages.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 21.67488!))
        Me.tlpLanguages.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 78.32513!))
        Me.tlpLanguages.Controls.Add(Me.picLanguage, 0, 0)
        Me.tlpLanguages.Controls.Add(Me.lvwLanguages, 1, 0)
        Me.tlpLanguages.Location = New System.Drawing.Point(16, 69)
        Me.tlpLanguages.Name = "tlpLanguages"
        Me.tlpLanguages.RowCount = 1
        Me.tlpLanguages.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpLanguages.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.tlpLanguages.Size = New System.Drawing.Size(203, 46)
        Me.tlpLanguages.TabIndex = 54
        '
        'picLanguage
        '
        Me.picLanguage.BackColor = System.Drawing.Color.Transparent
        Me.picLanguage.Dock = System.Windows.Forms.DockStyle.Left
        Me.picLanguage.Image = CType(resources.GetObject("picLanguage.Image"), System.Drawing.Image)
        Me.picLanguage.Location = New System.Drawing.Point(3, 3)
        Me.picLanguage.Name = "picLanguage"
        Me.picLanguage.Size = New System.Drawing.Size(37, 40)
        Me.picLanguage.TabIndex = 54
        Me.picLanguage.TabStop = False
        '
        'cboLanguage
        '
        Me.cboLanguage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLanguage.FormattingEnabled = True
        Me.cboLanguage.Items.AddRange(New Object() {"English"})
        Me.cboLanguage.Location = New System.Drawing.Point(121, 122)
        Me.cboLanguage.Name = "cboLanguage"
        Me.cboLanguage.Size = New System.Drawing.Size(95, 21)
        Me.cboLanguage.TabIndex = 56
        '
        'lblUserInterface
        '
        Me.lblUserInterface.AutoSize = True
        Me.lblUserInterface.BackColor = System.Drawing.Color.Transparent
        Me.lblUserInterface.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.lblUserInterface.Location = New System.Drawing.Point(16, 126)
        Me.lblUserInterface.Name = "lblUserInterface"
        Me.lblUserInterface.Size = New System.Drawing.Size(77, 13)
        Me.lblUserInterface.TabIndex = 57
        Me.lblUserInterface.Text = "User Interface:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackgroundImage = CType(resources.GetObject("TableLayoutPanel1.BackgroundImage"), System.Drawing.Image)
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 140)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(232, 50)
        Me.TableLayoutPanel1.TabIndex = 60
        '
        'frmUpdate
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(233, 191)
        Me.Controls.Add(Me.cboLanguage)
        Me.Controls.Add(Me.lblUserInterface)
        Me.Controls.Add(Me.tlpLanguages)
        Me.Controls.Add(Me.lblLanguages)
        Me.Controls.Add(Me.picIcon)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Controls.Add(Me.picHline2)
        Me.Controls.Add(Me.tlpButtons)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmUpdate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New Version Available"
        Me.tlpButtons.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picHline2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tlpLanguages.ResumeLayout(False)
        CType(Me.picLanguage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tlpButtons As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblCurrentVersion As System.Windows.Forms.Label
    Friend WithEvents lblCurrentVersionNo As System.Windows.Forms.Label
    Friend WithEvents lblAvailableVersion As System.Windows.Forms.Label
    Friend WithEvents lblAvailableVersionNo As System.Windows.Forms.Label
    Friend WithEvents picIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lblLanguages As System.Windows.Forms.Label
    Friend WithEvents picHline2 As System.Windows.Forms.PictureBox
    Friend WithEvents lvwLanguages As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents tlpLanguages As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cboLanguage As System.Windows.Forms.ComboBox
    Friend WithEvents lblUserInterface As System.Windows.Forms.Label
    Friend WithEvents picLanguage As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
End Class
