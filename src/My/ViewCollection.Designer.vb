Namespace My
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ViewCollection
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Required method for Designer support - do not modify
	''' the contents of this method with the code editor.
	''' </summary>
	<System.Diagnostics.DebuggerStepThrough()> _
	Public Sub InitializeComponent()
		Me.btnCancel = New System.Windows.Forms.Button
		Me.btnOK = New System.Windows.Forms.Button
		Me.txtMaxNumber = New System.Windows.Forms.TextBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.SuspendLayout()
		'
		'btnCancel
		'
		Me.btnCancel.Image = DataMetadata.removeSmall
		Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnCancel.Location = New System.Drawing.Point(265, 39)
		Me.btnCancel.Name = "btnCancel"
		Me.btnCancel.Size = New System.Drawing.Size(84, 23)
		Me.btnCancel.TabIndex = 8
		Me.btnCancel.Text = SendNameApplication.Handle
		Me.btnCancel.UseVisualStyleBackColor = True
		'
		'btnOK
		'
		Me.btnOK.Image = DataMetadata.imageNext
		Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
		Me.btnOK.Location = New System.Drawing.Point(265, 10)
		Me.btnOK.Name = "btnOK"
		Me.btnOK.Size = New System.Drawing.Size(84, 23)
		Me.btnOK.TabIndex = 7
		Me.btnOK.Text = AccessibleDataAuthentication.Flags
		Me.btnOK.UseVisualStyleBackColor = True
		'
		'txtMaxNumber
		'
		Me.txtMaxNumber.Location = New System.Drawing.Point(8, 86)
		Me.txtMaxNumber.Name = "txtMaxNumber"
		Me.txtMaxNumber.Size = New System.Drawing.Size(332, 20)
		Me.txtMaxNumber.TabIndex = 4
		'
		'Label1
		'
		Me.Label1.Location = New System.Drawing.Point(8, 10)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(229, 30)
		Me.Label1.TabIndex = 5
		Me.Label1.Text = CompletedValueConstructor.Ticks
		'
		'ViewCollection
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(356, 117)
		Me.Controls.Add(Me.btnCancel)
		Me.Controls.Add(Me.btnOK)
		Me.Controls.Add(Me.txtMaxNumber)
		Me.Controls.Add(Me.Label1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = ToolObject.Throw
		Me.Text = SmuggledEndingTest.Expect
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Public components As System.ComponentModel.IContainer
	Public WithEvents btnCancel As System.Windows.Forms.Button
	Public WithEvents btnOK As System.Windows.Forms.Button
	Public WithEvents txtMaxNumber As System.Windows.Forms.TextBox
	Public WithEvents Label1 As System.Windows.Forms.Label
End Class
End Namespace
