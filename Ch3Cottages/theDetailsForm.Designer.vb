<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class theDetailsForm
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
        Dim StreetLabel As System.Windows.Forms.Label
        Dim CityLabel As System.Windows.Forms.Label
        Dim StateLabel As System.Windows.Forms.Label
        Dim ZipLabel As System.Windows.Forms.Label
        Dim RoomLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Me.CottagesDataSet = New Ch3_Cottages.CottagesDataSet
        Me.GuestsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GuestsTableAdapter = New Ch3_Cottages.CottagesDataSetTableAdapters.GuestsTableAdapter
        Me.StreetTextBox = New System.Windows.Forms.TextBox
        Me.CityTextBox = New System.Windows.Forms.TextBox
        Me.StateTextBox = New System.Windows.Forms.TextBox
        Me.ZipTextBox = New System.Windows.Forms.TextBox
        Me.RoomTextBox = New System.Windows.Forms.TextBox
        Me.NameComboBox = New System.Windows.Forms.ComboBox
        StreetLabel = New System.Windows.Forms.Label
        CityLabel = New System.Windows.Forms.Label
        StateLabel = New System.Windows.Forms.Label
        ZipLabel = New System.Windows.Forms.Label
        RoomLabel = New System.Windows.Forms.Label
        NameLabel = New System.Windows.Forms.Label
        CType(Me.CottagesDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GuestsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StreetLabel
        '
        StreetLabel.AutoSize = True
        StreetLabel.Location = New System.Drawing.Point(12, 36)
        StreetLabel.Name = "StreetLabel"
        StreetLabel.Size = New System.Drawing.Size(38, 13)
        StreetLabel.TabIndex = 4
        StreetLabel.Text = "Street:"
        '
        'CityLabel
        '
        CityLabel.AutoSize = True
        CityLabel.Location = New System.Drawing.Point(12, 62)
        CityLabel.Name = "CityLabel"
        CityLabel.Size = New System.Drawing.Size(27, 13)
        CityLabel.TabIndex = 6
        CityLabel.Text = "City:"
        '
        'StateLabel
        '
        StateLabel.AutoSize = True
        StateLabel.Location = New System.Drawing.Point(179, 62)
        StateLabel.Name = "StateLabel"
        StateLabel.Size = New System.Drawing.Size(35, 13)
        StateLabel.TabIndex = 8
        StateLabel.Text = "State:"
        '
        'ZipLabel
        '
        ZipLabel.AutoSize = True
        ZipLabel.Location = New System.Drawing.Point(278, 62)
        ZipLabel.Name = "ZipLabel"
        ZipLabel.Size = New System.Drawing.Size(25, 13)
        ZipLabel.TabIndex = 10
        ZipLabel.Text = "Zip:"
        '
        'RoomLabel
        '
        RoomLabel.AutoSize = True
        RoomLabel.Location = New System.Drawing.Point(12, 98)
        RoomLabel.Name = "RoomLabel"
        RoomLabel.Size = New System.Drawing.Size(38, 13)
        RoomLabel.TabIndex = 12
        RoomLabel.Text = "Room:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(12, 9)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 13
        NameLabel.Text = "Name:"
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
        'StreetTextBox
        '
        Me.StreetTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuestsBindingSource, "Street", True))
        Me.StreetTextBox.Location = New System.Drawing.Point(73, 33)
        Me.StreetTextBox.Name = "StreetTextBox"
        Me.StreetTextBox.Size = New System.Drawing.Size(336, 20)
        Me.StreetTextBox.TabIndex = 5
        '
        'CityTextBox
        '
        Me.CityTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuestsBindingSource, "City", True))
        Me.CityTextBox.Location = New System.Drawing.Point(73, 59)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(100, 20)
        Me.CityTextBox.TabIndex = 7
        '
        'StateTextBox
        '
        Me.StateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuestsBindingSource, "State", True))
        Me.StateTextBox.Location = New System.Drawing.Point(220, 59)
        Me.StateTextBox.Name = "StateTextBox"
        Me.StateTextBox.Size = New System.Drawing.Size(37, 20)
        Me.StateTextBox.TabIndex = 9
        '
        'ZipTextBox
        '
        Me.ZipTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuestsBindingSource, "Zip", True))
        Me.ZipTextBox.Location = New System.Drawing.Point(309, 59)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(100, 20)
        Me.ZipTextBox.TabIndex = 11
        '
        'RoomTextBox
        '
        Me.RoomTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuestsBindingSource, "Room", True))
        Me.RoomTextBox.Location = New System.Drawing.Point(73, 98)
        Me.RoomTextBox.Name = "RoomTextBox"
        Me.RoomTextBox.Size = New System.Drawing.Size(100, 20)
        Me.RoomTextBox.TabIndex = 13
        '
        'NameComboBox
        '
        Me.NameComboBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GuestsBindingSource, "Name", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.NameComboBox.DataSource = Me.GuestsBindingSource
        Me.NameComboBox.DisplayMember = "Name"
        Me.NameComboBox.FormattingEnabled = True
        Me.NameComboBox.Location = New System.Drawing.Point(73, 6)
        Me.NameComboBox.Name = "NameComboBox"
        Me.NameComboBox.Size = New System.Drawing.Size(184, 21)
        Me.NameComboBox.TabIndex = 14
        '
        'theDetailsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 129)
        Me.Controls.Add(Me.NameComboBox)
        Me.Controls.Add(NameLabel)
        Me.Controls.Add(RoomLabel)
        Me.Controls.Add(Me.RoomTextBox)
        Me.Controls.Add(ZipLabel)
        Me.Controls.Add(Me.ZipTextBox)
        Me.Controls.Add(StateLabel)
        Me.Controls.Add(Me.StateTextBox)
        Me.Controls.Add(CityLabel)
        Me.Controls.Add(Me.CityTextBox)
        Me.Controls.Add(StreetLabel)
        Me.Controls.Add(Me.StreetTextBox)
        Me.Name = "theDetailsForm"
        Me.Text = "Guests"
        CType(Me.CottagesDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GuestsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CottagesDataSet As Ch3_Cottages.CottagesDataSet
    Friend WithEvents GuestsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GuestsTableAdapter As Ch3_Cottages.CottagesDataSetTableAdapters.GuestsTableAdapter
    Friend WithEvents StreetTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RoomTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameComboBox As System.Windows.Forms.ComboBox

End Class
