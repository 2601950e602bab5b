<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UndoList
    Inherits System.Windows.Forms.UserControl

	'UserControl overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
		Try
			If Disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(Disposing)
		End Try
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	
	Friend WithEvents rtfEdit As System.Windows.Forms.RichTextBox
	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.rtfEdit = New System.Windows.Forms.RichTextBox
        Me.SuspendLayout()
        '
        'rtfEdit
        '
        Me.rtfEdit.Location = New System.Drawing.Point(26, 40)
        Me.rtfEdit.Name = "rtfEdit"
        Me.rtfEdit.Size = New System.Drawing.Size(98, 71)
        Me.rtfEdit.TabIndex = 10
        Me.rtfEdit.TabStop = False
        Me.rtfEdit.Text = ""
        Me.rtfEdit.Visible = False
        Me.rtfEdit.WordWrap = False
        '
        'UndoRedo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.rtfEdit)
        Me.Name = "UndoRedo"
        Me.ResumeLayout(False)

    End Sub

End Class
