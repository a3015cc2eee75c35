<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormFoundation
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
    Public components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormFoundation))
        Me.colFolderRedirectionRegistryKey = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFolderRedirectionFolderName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFolderRedirectionType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colFolderRedirectionsItemNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnClearInfo = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.btnPreference = New System.Windows.Forms.Button()
        Me.btnPopulate = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.btnDeSelectAll = New System.Windows.Forms.Button()
        Me.dtaGrid = New System.Windows.Forms.DataGridView()
        Me.colFolderRedirectionFolderLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnl = New System.Windows.Forms.Panel()
        Me.btnSelectAll = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.lblCountlbl = New System.Windows.Forms.Label()
        Me.picButtons = New System.Windows.Forms.PictureBox()
        Me.spl = New System.Windows.Forms.SplitContainer()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.tab = New System.Windows.Forms.TabPage()
        Me.grp = New System.Windows.Forms.GroupBox()
        Me.tabCtlInformation = New System.Windows.Forms.TabControl()
        CType(Me.dtaGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl.SuspendLayout()
        CType(Me.picButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.spl.Panel1.SuspendLayout()
        Me.spl.Panel2.SuspendLayout()
        Me.spl.SuspendLayout()
        Me.tab.SuspendLayout()
        Me.grp.SuspendLayout()
        Me.tabCtlInformation.SuspendLayout()
        Me.SuspendLayout()
        '
        'colFolderRedirectionRegistryKey
        '
        Me.colFolderRedirectionRegistryKey.HeaderText = "Registry Key"
        Me.colFolderRedirectionRegistryKey.Name = "colFolderRedirectionRegistryKey"
        Me.colFolderRedirectionRegistryKey.ReadOnly = True
        Me.colFolderRedirectionRegistryKey.Width = 94
        '
        'colFolderRedirectionFolderName
        '
        Me.colFolderRedirectionFolderName.HeaderText = "Folder Name"
        Me.colFolderRedirectionFolderName.Name = "colFolderRedirectionFolderName"
        Me.colFolderRedirectionFolderName.ReadOnly = True
        Me.colFolderRedirectionFolderName.Width = 92
        '
        'colFolderRedirectionType
        '
        Me.colFolderRedirectionType.HeaderText = "Type"
        Me.colFolderRedirectionType.Name = "colFolderRedirectionType"
        Me.colFolderRedirectionType.ReadOnly = True
        Me.colFolderRedirectionType.Width = 55
        '
        'colFolderRedirectionsItemNo
        '
        Me.colFolderRedirectionsItemNo.HeaderText = "Item #"
        Me.colFolderRedirectionsItemNo.Name = "colFolderRedirectionsItemNo"
        Me.colFolderRedirectionsItemNo.ReadOnly = True
        Me.colFolderRedirectionsItemNo.Width = 60
        '
        'btnClearInfo
        '
        Me.btnClearInfo.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClearInfo.Image = Resource.ClearWindowContent
        Me.btnClearInfo.Location = New System.Drawing.Point(46, 3)
        Me.btnClearInfo.Name = "btnClearInfo"
        Me.btnClearInfo.Size = New System.Drawing.Size(38, 38)
        Me.btnClearInfo.TabIndex = 188
        Me.btnClearInfo.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Enabled = False
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Image = Resource.cancel_Search
        Me.btnCancel.Location = New System.Drawing.Point(86, 3)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(38, 38)
        Me.btnCancel.TabIndex = 187
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'btnPreference
        '
        Me.btnPreference.Image = Resource.Options
        Me.btnPreference.Location = New System.Drawing.Point(46, 83)
        Me.btnPreference.Name = "btnPreference"
        Me.btnPreference.Size = New System.Drawing.Size(38, 38)
        Me.btnPreference.TabIndex = 183
        Me.btnPreference.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnPreference.UseVisualStyleBackColor = True
        '
        'btnPopulate
        '
        Me.btnPopulate.Image = Resource.Refresh
        Me.btnPopulate.Location = New System.Drawing.Point(6, 3)
        Me.btnPopulate.Name = "btnPopulate"
        Me.btnPopulate.Size = New System.Drawing.Size(38, 38)
        Me.btnPopulate.TabIndex = 182
        Me.btnPopulate.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnPopulate.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Transparent
        Me.Button21.Image = CType(resources.GetObject("Button21.Image"), System.Drawing.Image)
        Me.Button21.Location = New System.Drawing.Point(6, 83)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(38, 38)
        Me.Button21.TabIndex = 181
        Me.Button21.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.Button21.UseVisualStyleBackColor = False
        '
        'btnCopy
        '
        Me.btnCopy.Image = Resource.copy
        Me.btnCopy.Location = New System.Drawing.Point(86, 43)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(38, 38)
        Me.btnCopy.TabIndex = 184
        Me.btnCopy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnDeSelectAll
        '
        Me.btnDeSelectAll.Image = Resource.ClearSelectAll
        Me.btnDeSelectAll.Location = New System.Drawing.Point(46, 43)
        Me.btnDeSelectAll.Name = "btnDeSelectAll"
        Me.btnDeSelectAll.Size = New System.Drawing.Size(38, 38)
        Me.btnDeSelectAll.TabIndex = 186
        Me.btnDeSelectAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnDeSelectAll.UseVisualStyleBackColor = True
        '
        'dtaGrid
        '
        Me.dtaGrid.AllowUserToAddRows = False
        Me.dtaGrid.AllowUserToDeleteRows = False
        Me.dtaGrid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.dtaGrid.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        Me.dtaGrid.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dtaGrid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dtaGrid.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colFolderRedirectionsItemNo, Me.colFolderRedirectionType, Me.colFolderRedirectionFolderName, Me.colFolderRedirectionFolderLocation, Me.colFolderRedirectionRegistryKey})
        Me.dtaGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dtaGrid.Location = New System.Drawing.Point(0, 0)
        Me.dtaGrid.Margin = New System.Windows.Forms.Padding(2)
        Me.dtaGrid.Name = "dtaGrid"
        Me.dtaGrid.ReadOnly = True
        Me.dtaGrid.RowHeadersVisible = False
        Me.dtaGrid.RowHeadersWidth = 20
        Me.dtaGrid.RowTemplate.Height = 24
        Me.dtaGrid.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dtaGrid.ShowCellErrors = False
        Me.dtaGrid.ShowCellToolTips = False
        Me.dtaGrid.ShowEditingIcon = False
        Me.dtaGrid.ShowRowErrors = False
        Me.dtaGrid.Size = New System.Drawing.Size(957, 410)
        Me.dtaGrid.TabIndex = 6
        '
        'colFolderRedirectionFolderLocation
        '
        Me.colFolderRedirectionFolderLocation.HeaderText = "Folder Location"
        Me.colFolderRedirectionFolderLocation.Name = "colFolderRedirectionFolderLocation"
        Me.colFolderRedirectionFolderLocation.ReadOnly = True
        Me.colFolderRedirectionFolderLocation.Width = 106
        '
        'pnl
        '
        Me.pnl.Controls.Add(Me.dtaGrid)
        Me.pnl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl.Font = New System.Drawing.Font("Arial", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnl.Location = New System.Drawing.Point(0, 0)
        Me.pnl.Margin = New System.Windows.Forms.Padding(2)
        Me.pnl.Name = "pnl"
        Me.pnl.Size = New System.Drawing.Size(957, 410)
        Me.pnl.TabIndex = 6
        '
        'btnSelectAll
        '
        Me.btnSelectAll.Image = Resource.SelectAll_32x
        Me.btnSelectAll.Location = New System.Drawing.Point(6, 43)
        Me.btnSelectAll.Name = "btnSelectAll"
        Me.btnSelectAll.Size = New System.Drawing.Size(38, 38)
        Me.btnSelectAll.TabIndex = 185
        Me.btnSelectAll.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnSelectAll.UseVisualStyleBackColor = True
        '
        'lblStatus
        '
        Me.lblStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStatus.Location = New System.Drawing.Point(3, 260)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(119, 27)
        Me.lblStatus.TabIndex = 13
        '
        'lblCountlbl
        '
        Me.lblCountlbl.Location = New System.Drawing.Point(3, 210)
        Me.lblCountlbl.Name = "lblCountlbl"
        Me.lblCountlbl.Size = New System.Drawing.Size(100, 21)
        Me.lblCountlbl.TabIndex = 6
        Me.lblCountlbl.Text = "Item Count:"
        '
        'picButtons
        '
        Me.picButtons.BackColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.picButtons.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picButtons.Location = New System.Drawing.Point(0, 0)
        Me.picButtons.Name = "picButtons"
        Me.picButtons.Size = New System.Drawing.Size(125, 90)
        Me.picButtons.TabIndex = 183
        Me.picButtons.TabStop = False
        '
        'spl
        '
        Me.spl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spl.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.spl.IsSplitterFixed = True
        Me.spl.Location = New System.Drawing.Point(3, 21)
        Me.spl.Name = "spl"
        '
        'spl.Panel1
        '
        Me.spl.Panel1.Controls.Add(Me.btnClearInfo)
        Me.spl.Panel1.Controls.Add(Me.btnCancel)
        Me.spl.Panel1.Controls.Add(Me.btnPreference)
        Me.spl.Panel1.Controls.Add(Me.btnPopulate)
        Me.spl.Panel1.Controls.Add(Me.Button21)
        Me.spl.Panel1.Controls.Add(Me.btnCopy)
        Me.spl.Panel1.Controls.Add(Me.btnDeSelectAll)
        Me.spl.Panel1.Controls.Add(Me.btnSelectAll)
        Me.spl.Panel1.Controls.Add(Me.lblStatus)
        Me.spl.Panel1.Controls.Add(Me.lblCount)
        Me.spl.Panel1.Controls.Add(Me.lblCountlbl)
        Me.spl.Panel1.Controls.Add(Me.picButtons)
        '
        'spl.Panel2
        '
        Me.spl.Panel2.Controls.Add(Me.pnl)
        Me.spl.Size = New System.Drawing.Size(1086, 410)
        Me.spl.SplitterDistance = 125
        Me.spl.TabIndex = 6
        '
        'lblCount
        '
        Me.lblCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCount.Font = New System.Drawing.Font("Arial", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.Location = New System.Drawing.Point(3, 230)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(119, 21)
        Me.lblCount.TabIndex = 7
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tab
        '
        Me.tab.Controls.Add(Me.grp)
        Me.tab.Location = New System.Drawing.Point(4, 25)
        Me.tab.Name = "tab"
        Me.tab.Size = New System.Drawing.Size(1092, 434)
        Me.tab.TabIndex = 46
        Me.tab.UseVisualStyleBackColor = True
        '
        'grp
        '
        Me.grp.Controls.Add(Me.spl)
        Me.grp.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp.Location = New System.Drawing.Point(0, 0)
        Me.grp.Name = "grp"
        Me.grp.Size = New System.Drawing.Size(1092, 434)
        Me.grp.TabIndex = 159
        Me.grp.TabStop = False
        Me.grp.Text = "Change My Name"
        '
        'tabCtlInformation
        '
        Me.tabCtlInformation.Controls.Add(Me.tab)
        Me.tabCtlInformation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabCtlInformation.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabCtlInformation.Location = New System.Drawing.Point(0, 0)
        Me.tabCtlInformation.Name = "tabCtlInformation"
        Me.tabCtlInformation.SelectedIndex = 0
        Me.tabCtlInformation.Size = New System.Drawing.Size(1100, 463)
        Me.tabCtlInformation.TabIndex = 116
        '
        'FormFoundation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.tabCtlInformation)
        Me.Name = "FormFoundation"
        Me.Size = New System.Drawing.Size(1100, 463)
        CType(Me.dtaGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl.ResumeLayout(False)
        CType(Me.picButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spl.Panel1.ResumeLayout(False)
        Me.spl.Panel2.ResumeLayout(False)
        CType(Me.spl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.spl.ResumeLayout(False)
        Me.tab.ResumeLayout(False)
        Me.grp.ResumeLayout(False)
        Me.tabCtlInformation.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents colFolderRedirectionRegistryKey As DataGridViewTextBoxColumn
    Friend WithEvents colFolderRedirectionFolderName As DataGridViewTextBoxColumn
    Friend WithEvents colFolderRedirectionType As DataGridViewTextBoxColumn
    Friend WithEvents colFolderRedirectionsItemNo As DataGridViewTextBoxColumn
    Friend WithEvents btnClearInfo As Button
    Friend WithEvents btnCancel As Button
    Friend WithEvents btnPreference As Button
    Friend WithEvents btnPopulate As Button
    Friend WithEvents Button21 As Button
    Friend WithEvents btnCopy As Button
    Friend WithEvents btnDeSelectAll As Button
    Friend WithEvents dtaGrid As DataGridView
    Friend WithEvents colFolderRedirectionFolderLocation As DataGridViewTextBoxColumn
    Friend WithEvents pnl As Panel
    Friend WithEvents btnSelectAll As Button
    Friend WithEvents lblStatus As Label
    Friend WithEvents lblCountlbl As Label
    Friend WithEvents picButtons As PictureBox
    Friend WithEvents spl As SplitContainer
    Friend WithEvents lblCount As Label
    Friend WithEvents tab As TabPage
    Friend WithEvents grp As GroupBox
    Friend WithEvents tabCtlInformation As TabControl
End Class
