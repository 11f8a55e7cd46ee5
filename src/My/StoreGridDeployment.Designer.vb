Namespace My
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StoreGridDeployment
    Inherits System.Windows.Forms.Form

    Public WithEvents listDriveLetter As System.Windows.Forms.ComboBox
    Public WithEvents lblDriveSize As System.Windows.Forms.Label
    Public WithEvents lblShadowStorage As System.Windows.Forms.Label
    Public WithEvents txtSize As System.Windows.Forms.TextBox
    Public WithEvents listSizeType As System.Windows.Forms.ComboBox
    Public WithEvents btnSetSize As System.Windows.Forms.Button

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Public Sub InitializeComponent()
        Me.listDriveLetter = New System.Windows.Forms.ComboBox()
        Me.lblDriveSize = New System.Windows.Forms.Label()
        Me.lblShadowStorage = New System.Windows.Forms.Label()
        Me.txtSize = New System.Windows.Forms.TextBox()
        Me.listSizeType = New System.Windows.Forms.ComboBox()
        Me.btnSetSize = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'listDriveLetter
        '
        Me.listDriveLetter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.listDriveLetter.Location = New System.Drawing.Point(12, 12)
        Me.listDriveLetter.Name = DriveListName.Letters
        Me.listDriveLetter.Size = New System.Drawing.Size(100, 21)
        Me.listDriveLetter.TabIndex = 0
        '
        'lblDriveSize
        '
        Me.lblDriveSize.Location = New System.Drawing.Point(118, 15)
        Me.lblDriveSize.Name = DriveSizeName.Extent
        Me.lblDriveSize.Size = New System.Drawing.Size(254, 18)
        Me.lblDriveSize.TabIndex = 1
        '
        'lblShadowStorage
        '
        Me.lblShadowStorage.Location = New System.Drawing.Point(12, 42)
        Me.lblShadowStorage.Name = ShadowFiguresName.Figures
        Me.lblShadowStorage.Size = New System.Drawing.Size(360, 54)
        Me.lblShadowStorage.TabIndex = 2
        '
        'txtSize
        '
        Me.txtSize.Location = New System.Drawing.Point(12, 104)
        Me.txtSize.Name = SizeBoxName.Amount
        Me.txtSize.Size = New System.Drawing.Size(100, 20)
        Me.txtSize.TabIndex = 3
        '
        'listSizeType
        '
        Me.listSizeType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.listSizeType.Items.AddRange(New Object() {BrushHandler.HighVersion, GridLayoutSafe.ValueChange, Trace.GreenKey, HolderCode.CellEncoded, EventGrid.Arg})
        Me.listSizeType.Location = New System.Drawing.Point(118, 104)
        Me.listSizeType.Name = SizeUnitName.Units
        Me.listSizeType.Size = New System.Drawing.Size(100, 21)
        Me.listSizeType.TabIndex = 4
        '
        'btnSetSize
        '
        Me.btnSetSize.Enabled = False
        Me.btnSetSize.Location = New System.Drawing.Point(224, 102)
        Me.btnSetSize.Name = SetSizeName.Apply
        Me.btnSetSize.Size = New System.Drawing.Size(148, 23)
        Me.btnSetSize.TabIndex = 5
        Me.btnSetSize.UseVisualStyleBackColor = True
        '
        'StoreGridDeployment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 137)
        Me.Controls.Add(Me.listDriveLetter)
        Me.Controls.Add(Me.lblDriveSize)
        Me.Controls.Add(Me.lblShadowStorage)
        Me.Controls.Add(Me.txtSize)
        Me.Controls.Add(Me.listSizeType)
        Me.Controls.Add(Me.btnSetSize)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = StorageWindowName.Depot
        Me.Text = StorageWindowText.Vault
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
End Namespace
