<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class guestInfoForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(guestInfoForm))
        Me.CottagesDataSet = New Ch3_Cottages.CottagesDataSet
        Me.GuestsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GuestsTableAdapter = New Ch3_Cottages.CottagesDataSetTableAdapters.GuestsTableAdapter
        Me.GuestsBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.GuestsBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton
        Me.CottagesDataSet1 = New Ch3_Cottages_MultiTier.CottagesDataSet1
        Me.GuestNameRoomBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GuestNameRoomTableAdapter = New Ch3_Cottages_MultiTier.CottagesDataSet1TableAdapters.GuestNameRoomTableAdapter
        Me.GuestNameRoomDataGridView = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.CottagesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuestsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuestsBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GuestsBindingNavigator.SuspendLayout()
        CType(Me.CottagesDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuestNameRoomBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuestNameRoomDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CottagesDataSet
        '
        Me.CottagesDataSet.DataSetName = "CottagesDataSet"
        Me.CottagesDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GuestsBindingSource
        '
        Me.GuestsBindingSource.DataMember = "Guests"
        Me.GuestsBindingSource.DataSource = Me.CottagesDataSet
        '
        'GuestsTableAdapter
        '
        Me.GuestsTableAdapter.ClearBeforeFill = True
        '
        'GuestsBindingNavigator
        '
        Me.GuestsBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.GuestsBindingNavigator.BindingSource = Me.GuestsBindingSource
        Me.GuestsBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.GuestsBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.GuestsBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.GuestsBindingNavigatorSaveItem})
        Me.GuestsBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.GuestsBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.GuestsBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.GuestsBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.GuestsBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.GuestsBindingNavigator.Name = "GuestsBindingNavigator"
        Me.GuestsBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.GuestsBindingNavigator.Size = New System.Drawing.Size(389, 25)
        Me.GuestsBindingNavigator.TabIndex = 0
        Me.GuestsBindingNavigator.Text = "BindingNavigator1"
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
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(36, 13)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'GuestsBindingNavigatorSaveItem
        '
        Me.GuestsBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.GuestsBindingNavigatorSaveItem.Enabled = False
        Me.GuestsBindingNavigatorSaveItem.Image = CType(resources.GetObject("GuestsBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.GuestsBindingNavigatorSaveItem.Name = "GuestsBindingNavigatorSaveItem"
        Me.GuestsBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 20)
        Me.GuestsBindingNavigatorSaveItem.Text = "Save Data"
        '
        'CottagesDataSet1
        '
        Me.CottagesDataSet1.DataSetName = "CottagesDataSet1"
        Me.CottagesDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GuestNameRoomBindingSource
        '
        Me.GuestNameRoomBindingSource.DataMember = "GuestNameRoom"
        Me.GuestNameRoomBindingSource.DataSource = Me.CottagesDataSet1
        '
        'GuestNameRoomTableAdapter
        '
        Me.GuestNameRoomTableAdapter.ClearBeforeFill = True
        '
        'GuestNameRoomDataGridView
        '
        Me.GuestNameRoomDataGridView.AutoGenerateColumns = False
        Me.GuestNameRoomDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.GuestNameRoomDataGridView.DataSource = Me.GuestNameRoomBindingSource
        Me.GuestNameRoomDataGridView.Location = New System.Drawing.Point(12, 28)
        Me.GuestNameRoomDataGridView.Name = "GuestNameRoomDataGridView"
        Me.GuestNameRoomDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.GuestNameRoomDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Last Name"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Last Name"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "First Name"
        Me.DataGridViewTextBoxColumn2.HeaderText = "First Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Room"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Room"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'guestInfoForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(389, 309)
        Me.Controls.Add(Me.GuestNameRoomDataGridView)
        Me.Controls.Add(Me.GuestsBindingNavigator)
        Me.Name = "guestInfoForm"
        Me.Text = "guestInfoForm"
        CType(Me.CottagesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuestsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuestsBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GuestsBindingNavigator.ResumeLayout(False)
        Me.GuestsBindingNavigator.PerformLayout()
        CType(Me.CottagesDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuestNameRoomBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuestNameRoomDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CottagesDataSet As Ch3_Cottages.CottagesDataSet
    Friend WithEvents GuestsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuestsTableAdapter As Ch3_Cottages.CottagesDataSetTableAdapters.GuestsTableAdapter
    Friend WithEvents GuestsBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents GuestsBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents CottagesDataSet1 As Ch3_Cottages_MultiTier.CottagesDataSet1
    Friend WithEvents GuestNameRoomBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuestNameRoomTableAdapter As Ch3_Cottages_MultiTier.CottagesDataSet1TableAdapters.GuestNameRoomTableAdapter
    Friend WithEvents GuestNameRoomDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
