Imports System.Drawing
Imports System.ComponentModel
Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StringHandler
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Public components As System.ComponentModel.IContainer

    Public WithEvents txtStackTrace As System.Windows.Forms.TextBox
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lblHeader As System.Windows.Forms.Label
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.txtStackTrace = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblHeader = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtStackTrace
        '
        Me.txtStackTrace.BackColor = System.Drawing.SystemColors.Window
        Me.txtStackTrace.Location = New System.Drawing.Point(12, 55)
        Me.txtStackTrace.Multiline = True
        Me.txtStackTrace.Name = My.MenuDefinition.SystemSpecial
        Me.txtStackTrace.ReadOnly = True
        Me.txtStackTrace.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtStackTrace.Size = New System.Drawing.Size(602, 178)
        Me.txtStackTrace.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 39)
        Me.Label1.Name = My.Console.Ireadinglayout
        Me.Label1.Size = New System.Drawing.Size(102, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = My.TokenKeyArray.Comment
        '
        'lblHeader
        '
        Me.lblHeader.Font = New System.Drawing.Font(HandlerMarshal.Dynamic, 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHeader.ForeColor = System.Drawing.Color.Red
        Me.lblHeader.Location = New System.Drawing.Point(12, 9)
        Me.lblHeader.Name = My.CompletedValueConstructor.Ticks
        Me.lblHeader.Size = New System.Drawing.Size(602, 23)
        Me.lblHeader.TabIndex = 10
        Me.lblHeader.Text = ToolObject.[Throw]
        Me.lblHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 750
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(My.DataMetadata.ResourceManager().GetObject(My.InfoEventConverter.RedirectType, My.DataMetadata.Culture), System.Drawing.Bitmap)
        Me.PictureBox1.Location = New System.Drawing.Point(12, 5)
        Me.PictureBox1.Name = My.Printdlg.Record
        Me.PictureBox1.Size = New System.Drawing.Size(33, 31)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 245)
        Me.Label2.Name = My.PerfAttributeXml.Keyid
        Me.Label2.Size = New System.Drawing.Size(601, 26)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = AttributeCallback.Setup
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font(HandlerMarshal.Dynamic, 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(98, 245)
        Me.LinkLabel1.Name = ScaleAttribute.Height
        Me.LinkLabel1.Size = New System.Drawing.Size(195, 13)
        Me.LinkLabel1.TabIndex = 13
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = My.AssemblyVisible.AuthorityArgs
        '
        'StringHandler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(628, 283)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblHeader)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtStackTrace)
        Me.Controls.Add(Me.Label2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        MyBase.Name = My.CodeMso.Month
        Me.Text = ToolObject.[Throw]
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
