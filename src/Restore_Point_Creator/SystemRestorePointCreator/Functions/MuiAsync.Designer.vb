Imports System.Drawing
Imports System.ComponentModel

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MuiAsync
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Public components As IContainer

    Public WithEvents btnCancel As System.Windows.Forms.Button
    Public WithEvents btnOK As System.Windows.Forms.Button
    Public WithEvents txtMaxNumber As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Public Sub InitializeComponent()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.txtMaxNumber = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.Image = CType(My.DataMetadata.ResourceManager().GetObject(OperationGeneratedEvent.SizeLength, My.DataMetadata.Culture), System.Drawing.Bitmap)
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.Location = New System.Drawing.Point(265, 39)
        Me.btnCancel.Name = RecipientHandler.Init
        Me.btnCancel.Size = New System.Drawing.Size(84, 23)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = My.FileSetDecimal.Authority
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnOK
        '
        Me.btnOK.Image = CType(My.DataMetadata.ResourceManager().GetObject(My.StorageGenerator.Context, My.DataMetadata.Culture), System.Drawing.Bitmap)
        Me.btnOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOK.Location = New System.Drawing.Point(265, 10)
        Me.btnOK.Name = My.CompilerImplicitly.Center
        Me.btnOK.Size = New System.Drawing.Size(84, 23)
        Me.btnOK.TabIndex = 7
        Me.btnOK.Text = FormattingEnumerator.Obj
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'txtMaxNumber
        '
        Me.txtMaxNumber.Location = New System.Drawing.Point(8, 86)
        Me.txtMaxNumber.Name = EventListenerHandle.Path
        Me.txtMaxNumber.Size = New System.Drawing.Size(332, 20)
        Me.txtMaxNumber.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 10)
        Me.Label1.Name = My.Console.Ireadinglayout
        Me.Label1.Size = New System.Drawing.Size(229, 30)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = My.GeneratorEntry.CmdidUri
        '
        'MuiAsync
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
        Me.Name = My.InfoStruct.View
        Me.Text = ControlAggregation.Cell
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
