<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGameRangerModSelector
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGameRangerModSelector))
        Me.modsBindingNav = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripButtonSave = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel
        Me.tsbtnCopyPath = New System.Windows.Forms.ToolStripButton
        Me.dgvMods = New System.Windows.Forms.DataGridView
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PathDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ConfigFileDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ExtraCommands = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PK = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.modsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ModsTableBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.modsBindingNav, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.modsBindingNav.SuspendLayout()
        CType(Me.dgvMods, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.modsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ModsTableBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'modsBindingNav
        '
        Me.modsBindingNav.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.modsBindingNav.CountItem = Me.BindingNavigatorCountItem
        Me.modsBindingNav.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.modsBindingNav.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.ToolStripSeparator2, Me.ToolStripLabel1, Me.ToolStripButtonSave, Me.ToolStripSeparator1, Me.ToolStripLabel2, Me.tsbtnCopyPath})
        Me.modsBindingNav.Location = New System.Drawing.Point(0, 0)
        Me.modsBindingNav.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.modsBindingNav.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.modsBindingNav.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.modsBindingNav.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.modsBindingNav.Name = "modsBindingNav"
        Me.modsBindingNav.PositionItem = Me.BindingNavigatorPositionItem
        Me.modsBindingNav.Size = New System.Drawing.Size(820, 25)
        Me.modsBindingNav.TabIndex = 0
        Me.modsBindingNav.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(69, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add Mod"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 22)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(81, 22)
        Me.BindingNavigatorDeleteItem.Text = "Delete Mod"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 21)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Enabled = False
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(46, 22)
        Me.ToolStripLabel1.Text = "             "
        '
        'ToolStripButtonSave
        '
        Me.ToolStripButtonSave.Image = My.Resources.Resources.saveHS
        Me.ToolStripButtonSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButtonSave.Name = "ToolStripButtonSave"
        Me.ToolStripButtonSave.Size = New System.Drawing.Size(51, 22)
        Me.ToolStripButtonSave.Text = "Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Enabled = False
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(37, 22)
        Me.ToolStripLabel2.Text = "          "
        '
        'tsbtnCopyPath
        '
        Me.tsbtnCopyPath.Image = My.Resources.Resources.clipboard
        Me.tsbtnCopyPath.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbtnCopyPath.Name = "tsbtnCopyPath"
        Me.tsbtnCopyPath.Size = New System.Drawing.Size(190, 22)
        Me.tsbtnCopyPath.Text = "Copy bzone.exe path to clipboard"
        Me.tsbtnCopyPath.ToolTipText = "Copy bzone.exe path to clipboard" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When setting up GameRanger, just" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "paste this path in after you" & _
            " selected the ""Browse""" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "button for setting the BZ2 application."
        '
        'dgvMods
        '
        Me.dgvMods.AllowUserToAddRows = False
        Me.dgvMods.AllowUserToDeleteRows = False
        Me.dgvMods.AutoGenerateColumns = False
        Me.dgvMods.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvMods.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DescriptionDataGridViewTextBoxColumn, Me.PathDataGridViewTextBoxColumn, Me.ConfigFileDataGridViewTextBoxColumn, Me.ExtraCommands, Me.PK})
        Me.dgvMods.DataSource = Me.modsBindingSource
        Me.dgvMods.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvMods.Location = New System.Drawing.Point(0, 25)
        Me.dgvMods.MultiSelect = False
        Me.dgvMods.Name = "dgvMods"
        Me.dgvMods.RowHeadersVisible = False
        Me.dgvMods.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgvMods.Size = New System.Drawing.Size(820, 549)
        Me.dgvMods.TabIndex = 0
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.Width = 85
        '
        'PathDataGridViewTextBoxColumn
        '
        Me.PathDataGridViewTextBoxColumn.DataPropertyName = "Path"
        Me.PathDataGridViewTextBoxColumn.HeaderText = "Path"
        Me.PathDataGridViewTextBoxColumn.Name = "PathDataGridViewTextBoxColumn"
        Me.PathDataGridViewTextBoxColumn.ReadOnly = True
        Me.PathDataGridViewTextBoxColumn.Width = 200
        '
        'ConfigFileDataGridViewTextBoxColumn
        '
        Me.ConfigFileDataGridViewTextBoxColumn.DataPropertyName = "ConfigFile"
        Me.ConfigFileDataGridViewTextBoxColumn.FillWeight = 75.0!
        Me.ConfigFileDataGridViewTextBoxColumn.HeaderText = "Config File"
        Me.ConfigFileDataGridViewTextBoxColumn.Name = "ConfigFileDataGridViewTextBoxColumn"
        Me.ConfigFileDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ExtraCommands
        '
        Me.ExtraCommands.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ExtraCommands.DataPropertyName = "ExtraCommands"
        Me.ExtraCommands.FillWeight = 25.0!
        Me.ExtraCommands.HeaderText = "Extra Command Switches"
        Me.ExtraCommands.Name = "ExtraCommands"
        '
        'PK
        '
        Me.PK.DataPropertyName = "PK"
        Me.PK.HeaderText = "PK"
        Me.PK.Name = "PK"
        Me.PK.Visible = False
        '
        'modsBindingSource
        '
        Me.modsBindingSource.DataSource = GetType(BZ2GameRangerModSelector.ModsTable)
        '
        'ModsTableBindingSource1
        '
        Me.ModsTableBindingSource1.DataSource = GetType(BZ2GameRangerModSelector.ModsTable)
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 250
        Me.ToolTip1.AutoPopDelay = 15000
        Me.ToolTip1.InitialDelay = 250
        Me.ToolTip1.ReshowDelay = 50
        Me.ToolTip1.UseAnimation = False
        Me.ToolTip1.UseFading = False
        '
        'frmGameRangerModSelector
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 574)
        Me.Controls.Add(Me.dgvMods)
        Me.Controls.Add(Me.modsBindingNav)
        Me.Name = "frmGameRangerModSelector"
        Me.Text = "GameRanger Mod Selector"
        CType(Me.modsBindingNav, System.ComponentModel.ISupportInitialize).EndInit()
        Me.modsBindingNav.ResumeLayout(False)
        Me.modsBindingNav.PerformLayout()
        CType(Me.dgvMods, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.modsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ModsTableBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents modsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents modsBindingNav As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents dgvMods As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStripButtonSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents OrigConfigDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ModsTableBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PathDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ConfigFileDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExtraCommands As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbtnCopyPath As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
