<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLAdjustmentForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLAdjustmentForm))
        Me.TotalValueLabel = New System.Windows.Forms.Label
        Me.TotalValueTextBox = New System.Windows.Forms.TextBox
        Me.AdjustmentItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RefNumberLabel = New System.Windows.Forms.Label
        Me.RefNumberTextBox = New System.Windows.Forms.TextBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.AdjustmentDetailsGroupBox = New System.Windows.Forms.GroupBox
        Me.ValueDifferenceLabel = New System.Windows.Forms.Label
        Me.ValueDifferenceTextBox = New System.Windows.Forms.TextBox
        Me.QtyDifferenceLabel = New System.Windows.Forms.Label
        Me.QtyDifferenceTextBox = New System.Windows.Forms.TextBox
        Me.NewValueLabel = New System.Windows.Forms.Label
        Me.NewValueTextBox = New System.Windows.Forms.TextBox
        Me.CurrentValueTextBox = New System.Windows.Forms.TextBox
        Me.ItemItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurrentValueLabel = New System.Windows.Forms.Label
        Me.NewQtyLabel = New System.Windows.Forms.Label
        Me.NewQtyTextBox = New System.Windows.Forms.TextBox
        Me.ItemLabel = New System.Windows.Forms.Label
        Me.CurrentQtyTextBox = New System.Windows.Forms.TextBox
        Me.ItemComboBox = New System.Windows.Forms.ComboBox
        Me.CurrentQtyLabel = New System.Windows.Forms.Label
        Me.DescriptionLabel = New System.Windows.Forms.Label
        Me.DescriptionTextBox = New System.Windows.Forms.TextBox
        Me.RemoveButton = New System.Windows.Forms.Button
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ClearButton = New System.Windows.Forms.Button
        Me.AddButton = New System.Windows.Forms.Button
        Me.AdjustmentDetailsGridView = New System.Windows.Forms.DataGridView
        Me.ItemDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DescriptionDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CurrentQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CurrentValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NewQtyDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NewValueDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QtyDifferenceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ValueDifferenceDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AdjustmentDetailListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        Me.MemoLabel = New System.Windows.Forms.Label
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.AdjustmentAccountLabel = New System.Windows.Forms.Label
        Me.AdjustmentAccountComboBox = New System.Windows.Forms.ComboBox
        CType(Me.AdjustmentItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AdjustmentDetailsGroupBox.SuspendLayout()
        CType(Me.ItemItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdjustmentDetailsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdjustmentDetailListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TotalValueLabel
        '
        Me.TotalValueLabel.AutoSize = True
        Me.TotalValueLabel.Location = New System.Drawing.Point(364, 43)
        Me.TotalValueLabel.Name = "TotalValueLabel"
        Me.TotalValueLabel.Size = New System.Drawing.Size(64, 13)
        Me.TotalValueLabel.TabIndex = 61
        Me.TotalValueLabel.Text = "Total Value:"
        '
        'TotalValueTextBox
        '
        Me.TotalValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustmentItemBindingSource, "TotalValue", True))
        Me.TotalValueTextBox.Location = New System.Drawing.Point(434, 40)
        Me.TotalValueTextBox.Name = "TotalValueTextBox"
        Me.TotalValueTextBox.ReadOnly = True
        Me.TotalValueTextBox.Size = New System.Drawing.Size(200, 20)
        Me.TotalValueTextBox.TabIndex = 60
        '
        'AdjustmentItemBindingSource
        '
        Me.AdjustmentItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.AdjustmentItem)
        '
        'RefNumberLabel
        '
        Me.RefNumberLabel.AutoSize = True
        Me.RefNumberLabel.Location = New System.Drawing.Point(54, 14)
        Me.RefNumberLabel.Name = "RefNumberLabel"
        Me.RefNumberLabel.Size = New System.Drawing.Size(70, 13)
        Me.RefNumberLabel.TabIndex = 65
        Me.RefNumberLabel.Text = "Ref. Number:"
        '
        'RefNumberTextBox
        '
        Me.RefNumberTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustmentItemBindingSource, "Reference", True))
        Me.RefNumberTextBox.Location = New System.Drawing.Point(130, 11)
        Me.RefNumberTextBox.Name = "RefNumberTextBox"
        Me.RefNumberTextBox.Size = New System.Drawing.Size(200, 20)
        Me.RefNumberTextBox.TabIndex = 64
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'AdjustmentDetailsGroupBox
        '
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.ValueDifferenceLabel)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.ValueDifferenceTextBox)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.QtyDifferenceLabel)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.QtyDifferenceTextBox)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.NewValueLabel)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.NewValueTextBox)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.CurrentValueTextBox)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.CurrentValueLabel)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.NewQtyLabel)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.NewQtyTextBox)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.ItemLabel)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.CurrentQtyTextBox)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.ItemComboBox)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.CurrentQtyLabel)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.DescriptionLabel)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.DescriptionTextBox)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.RemoveButton)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.ClearButton)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.AddButton)
        Me.AdjustmentDetailsGroupBox.Controls.Add(Me.AdjustmentDetailsGridView)
        Me.AdjustmentDetailsGroupBox.Location = New System.Drawing.Point(16, 107)
        Me.AdjustmentDetailsGroupBox.Name = "AdjustmentDetailsGroupBox"
        Me.AdjustmentDetailsGroupBox.Size = New System.Drawing.Size(624, 279)
        Me.AdjustmentDetailsGroupBox.TabIndex = 124
        Me.AdjustmentDetailsGroupBox.TabStop = False
        Me.AdjustmentDetailsGroupBox.Text = "Adjustment Details:"
        '
        'ValueDifferenceLabel
        '
        Me.ValueDifferenceLabel.AutoSize = True
        Me.ValueDifferenceLabel.Location = New System.Drawing.Point(299, 106)
        Me.ValueDifferenceLabel.Name = "ValueDifferenceLabel"
        Me.ValueDifferenceLabel.Size = New System.Drawing.Size(89, 13)
        Me.ValueDifferenceLabel.TabIndex = 159
        Me.ValueDifferenceLabel.Text = "Value Difference:"
        '
        'ValueDifferenceTextBox
        '
        Me.ValueDifferenceTextBox.Location = New System.Drawing.Point(394, 103)
        Me.ValueDifferenceTextBox.Name = "ValueDifferenceTextBox"
        Me.ValueDifferenceTextBox.ReadOnly = True
        Me.ValueDifferenceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.ValueDifferenceTextBox.TabIndex = 158
        '
        'QtyDifferenceLabel
        '
        Me.QtyDifferenceLabel.AutoSize = True
        Me.QtyDifferenceLabel.Location = New System.Drawing.Point(310, 80)
        Me.QtyDifferenceLabel.Name = "QtyDifferenceLabel"
        Me.QtyDifferenceLabel.Size = New System.Drawing.Size(78, 13)
        Me.QtyDifferenceLabel.TabIndex = 157
        Me.QtyDifferenceLabel.Text = "Qty Difference:"
        '
        'QtyDifferenceTextBox
        '
        Me.QtyDifferenceTextBox.Location = New System.Drawing.Point(394, 77)
        Me.QtyDifferenceTextBox.Name = "QtyDifferenceTextBox"
        Me.QtyDifferenceTextBox.ReadOnly = True
        Me.QtyDifferenceTextBox.Size = New System.Drawing.Size(200, 20)
        Me.QtyDifferenceTextBox.TabIndex = 156
        '
        'NewValueLabel
        '
        Me.NewValueLabel.AutoSize = True
        Me.NewValueLabel.Location = New System.Drawing.Point(326, 54)
        Me.NewValueLabel.Name = "NewValueLabel"
        Me.NewValueLabel.Size = New System.Drawing.Size(62, 13)
        Me.NewValueLabel.TabIndex = 155
        Me.NewValueLabel.Text = "New Value:"
        '
        'NewValueTextBox
        '
        Me.NewValueTextBox.Location = New System.Drawing.Point(394, 51)
        Me.NewValueTextBox.Name = "NewValueTextBox"
        Me.NewValueTextBox.ReadOnly = True
        Me.NewValueTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NewValueTextBox.TabIndex = 154
        '
        'CurrentValueTextBox
        '
        Me.CurrentValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "TotalValue", True))
        Me.CurrentValueTextBox.Location = New System.Drawing.Point(92, 103)
        Me.CurrentValueTextBox.Name = "CurrentValueTextBox"
        Me.CurrentValueTextBox.ReadOnly = True
        Me.CurrentValueTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CurrentValueTextBox.TabIndex = 153
        '
        'ItemItemBindingSource
        '
        Me.ItemItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.ItemItem)
        '
        'CurrentValueLabel
        '
        Me.CurrentValueLabel.AutoSize = True
        Me.CurrentValueLabel.Location = New System.Drawing.Point(12, 106)
        Me.CurrentValueLabel.Name = "CurrentValueLabel"
        Me.CurrentValueLabel.Size = New System.Drawing.Size(74, 13)
        Me.CurrentValueLabel.TabIndex = 152
        Me.CurrentValueLabel.Text = "Current Value:"
        '
        'NewQtyLabel
        '
        Me.NewQtyLabel.AutoSize = True
        Me.NewQtyLabel.Location = New System.Drawing.Point(337, 27)
        Me.NewQtyLabel.Name = "NewQtyLabel"
        Me.NewQtyLabel.Size = New System.Drawing.Size(51, 13)
        Me.NewQtyLabel.TabIndex = 151
        Me.NewQtyLabel.Text = "New Qty:"
        '
        'NewQtyTextBox
        '
        Me.NewQtyTextBox.Location = New System.Drawing.Point(394, 24)
        Me.NewQtyTextBox.Name = "NewQtyTextBox"
        Me.NewQtyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.NewQtyTextBox.TabIndex = 150
        '
        'ItemLabel
        '
        Me.ItemLabel.AutoSize = True
        Me.ItemLabel.Location = New System.Drawing.Point(55, 27)
        Me.ItemLabel.Name = "ItemLabel"
        Me.ItemLabel.Size = New System.Drawing.Size(30, 13)
        Me.ItemLabel.TabIndex = 149
        Me.ItemLabel.Text = "Item:"
        '
        'CurrentQtyTextBox
        '
        Me.CurrentQtyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "QuantityOnHand", True))
        Me.CurrentQtyTextBox.Location = New System.Drawing.Point(91, 76)
        Me.CurrentQtyTextBox.Name = "CurrentQtyTextBox"
        Me.CurrentQtyTextBox.ReadOnly = True
        Me.CurrentQtyTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CurrentQtyTextBox.TabIndex = 148
        '
        'ItemComboBox
        '
        Me.ItemComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ItemComboBox.FormattingEnabled = True
        Me.ItemComboBox.Location = New System.Drawing.Point(92, 23)
        Me.ItemComboBox.Name = "ItemComboBox"
        Me.ItemComboBox.Size = New System.Drawing.Size(200, 21)
        Me.ItemComboBox.TabIndex = 147
        '
        'CurrentQtyLabel
        '
        Me.CurrentQtyLabel.AutoSize = True
        Me.CurrentQtyLabel.Location = New System.Drawing.Point(22, 80)
        Me.CurrentQtyLabel.Name = "CurrentQtyLabel"
        Me.CurrentQtyLabel.Size = New System.Drawing.Size(63, 13)
        Me.CurrentQtyLabel.TabIndex = 146
        Me.CurrentQtyLabel.Text = "Current Qty:"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.AutoSize = True
        Me.DescriptionLabel.Location = New System.Drawing.Point(22, 53)
        Me.DescriptionLabel.Name = "DescriptionLabel"
        Me.DescriptionLabel.Size = New System.Drawing.Size(63, 13)
        Me.DescriptionLabel.TabIndex = 145
        Me.DescriptionLabel.Text = "Description:"
        '
        'DescriptionTextBox
        '
        Me.DescriptionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ItemItemBindingSource, "PurchaseDescription", True))
        Me.DescriptionTextBox.Location = New System.Drawing.Point(91, 50)
        Me.DescriptionTextBox.Name = "DescriptionTextBox"
        Me.DescriptionTextBox.ReadOnly = True
        Me.DescriptionTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DescriptionTextBox.TabIndex = 144
        '
        'RemoveButton
        '
        Me.RemoveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RemoveButton.ImageIndex = 1
        Me.RemoveButton.ImageList = Me.ImageList
        Me.RemoveButton.Location = New System.Drawing.Point(201, 141)
        Me.RemoveButton.Name = "RemoveButton"
        Me.RemoveButton.Size = New System.Drawing.Size(90, 23)
        Me.RemoveButton.TabIndex = 103
        Me.RemoveButton.Text = "Remove"
        Me.RemoveButton.UseVisualStyleBackColor = True
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "selectall.gif")
        Me.ImageList.Images.SetKeyName(1, "DELETE.gif")
        Me.ImageList.Images.SetKeyName(2, "clear.gif")
        Me.ImageList.Images.SetKeyName(3, "FIELDSET.gif")
        '
        'ClearButton
        '
        Me.ClearButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClearButton.ImageIndex = 2
        Me.ClearButton.ImageList = Me.ImageList
        Me.ClearButton.Location = New System.Drawing.Point(106, 141)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(90, 23)
        Me.ClearButton.TabIndex = 102
        Me.ClearButton.Text = "Clear"
        Me.ClearButton.UseVisualStyleBackColor = True
        '
        'AddButton
        '
        Me.AddButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.AddButton.ImageIndex = 0
        Me.AddButton.ImageList = Me.ImageList
        Me.AddButton.Location = New System.Drawing.Point(10, 141)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(90, 23)
        Me.AddButton.TabIndex = 101
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'AdjustmentDetailsGridView
        '
        Me.AdjustmentDetailsGridView.AutoGenerateColumns = False
        Me.AdjustmentDetailsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.AdjustmentDetailsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.AdjustmentDetailsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ItemDataGridViewTextBoxColumn, Me.DescriptionDataGridViewTextBoxColumn, Me.CurrentQtyDataGridViewTextBoxColumn, Me.CurrentValueDataGridViewTextBoxColumn, Me.NewQtyDataGridViewTextBoxColumn, Me.NewValueDataGridViewTextBoxColumn, Me.QtyDifferenceDataGridViewTextBoxColumn, Me.ValueDifferenceDataGridViewTextBoxColumn})
        Me.AdjustmentDetailsGridView.DataSource = Me.AdjustmentDetailListBindingSource
        Me.AdjustmentDetailsGridView.Location = New System.Drawing.Point(6, 170)
        Me.AdjustmentDetailsGridView.MultiSelect = False
        Me.AdjustmentDetailsGridView.Name = "AdjustmentDetailsGridView"
        Me.AdjustmentDetailsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.AdjustmentDetailsGridView.Size = New System.Drawing.Size(611, 102)
        Me.AdjustmentDetailsGridView.TabIndex = 100
        '
        'ItemDataGridViewTextBoxColumn
        '
        Me.ItemDataGridViewTextBoxColumn.DataPropertyName = "Item"
        Me.ItemDataGridViewTextBoxColumn.HeaderText = "Item"
        Me.ItemDataGridViewTextBoxColumn.Name = "ItemDataGridViewTextBoxColumn"
        Me.ItemDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DescriptionDataGridViewTextBoxColumn
        '
        Me.DescriptionDataGridViewTextBoxColumn.DataPropertyName = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.HeaderText = "Description"
        Me.DescriptionDataGridViewTextBoxColumn.Name = "DescriptionDataGridViewTextBoxColumn"
        Me.DescriptionDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CurrentQtyDataGridViewTextBoxColumn
        '
        Me.CurrentQtyDataGridViewTextBoxColumn.DataPropertyName = "CurrentQty"
        Me.CurrentQtyDataGridViewTextBoxColumn.HeaderText = "Current Qty"
        Me.CurrentQtyDataGridViewTextBoxColumn.Name = "CurrentQtyDataGridViewTextBoxColumn"
        Me.CurrentQtyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'CurrentValueDataGridViewTextBoxColumn
        '
        Me.CurrentValueDataGridViewTextBoxColumn.DataPropertyName = "CurrentValue"
        Me.CurrentValueDataGridViewTextBoxColumn.HeaderText = "Current Value"
        Me.CurrentValueDataGridViewTextBoxColumn.Name = "CurrentValueDataGridViewTextBoxColumn"
        Me.CurrentValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NewQtyDataGridViewTextBoxColumn
        '
        Me.NewQtyDataGridViewTextBoxColumn.DataPropertyName = "NewQty"
        Me.NewQtyDataGridViewTextBoxColumn.HeaderText = "New Qty"
        Me.NewQtyDataGridViewTextBoxColumn.Name = "NewQtyDataGridViewTextBoxColumn"
        Me.NewQtyDataGridViewTextBoxColumn.ReadOnly = True
        '
        'NewValueDataGridViewTextBoxColumn
        '
        Me.NewValueDataGridViewTextBoxColumn.DataPropertyName = "NewValue"
        Me.NewValueDataGridViewTextBoxColumn.HeaderText = "New Value"
        Me.NewValueDataGridViewTextBoxColumn.Name = "NewValueDataGridViewTextBoxColumn"
        Me.NewValueDataGridViewTextBoxColumn.ReadOnly = True
        '
        'QtyDifferenceDataGridViewTextBoxColumn
        '
        Me.QtyDifferenceDataGridViewTextBoxColumn.DataPropertyName = "QtyDifference"
        Me.QtyDifferenceDataGridViewTextBoxColumn.HeaderText = "Qty Difference"
        Me.QtyDifferenceDataGridViewTextBoxColumn.Name = "QtyDifferenceDataGridViewTextBoxColumn"
        Me.QtyDifferenceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'ValueDifferenceDataGridViewTextBoxColumn
        '
        Me.ValueDifferenceDataGridViewTextBoxColumn.DataPropertyName = "ValueDifference"
        Me.ValueDifferenceDataGridViewTextBoxColumn.HeaderText = "Value Difference"
        Me.ValueDifferenceDataGridViewTextBoxColumn.Name = "ValueDifferenceDataGridViewTextBoxColumn"
        Me.ValueDifferenceDataGridViewTextBoxColumn.ReadOnly = True
        '
        'AdjustmentDetailListBindingSource
        '
        Me.AdjustmentDetailListBindingSource.DataMember = "AdjustmentDetailList"
        Me.AdjustmentDetailListBindingSource.DataSource = Me.AdjustmentItemBindingSource
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(91, 43)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 126
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.AdjustmentItemBindingSource, "AdjDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(130, 39)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 125
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'MemoLabel
        '
        Me.MemoLabel.AutoSize = True
        Me.MemoLabel.Location = New System.Drawing.Point(389, 14)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(39, 13)
        Me.MemoLabel.TabIndex = 128
        Me.MemoLabel.Text = "Memo:"
        '
        'MemoTextBox
        '
        Me.MemoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AdjustmentItemBindingSource, "Memo", True))
        Me.MemoTextBox.Location = New System.Drawing.Point(434, 11)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 127
        '
        'AdjustmentAccountLabel
        '
        Me.AdjustmentAccountLabel.AutoSize = True
        Me.AdjustmentAccountLabel.Location = New System.Drawing.Point(19, 68)
        Me.AdjustmentAccountLabel.Name = "AdjustmentAccountLabel"
        Me.AdjustmentAccountLabel.Size = New System.Drawing.Size(105, 13)
        Me.AdjustmentAccountLabel.TabIndex = 130
        Me.AdjustmentAccountLabel.Text = "Adjustment Account:"
        '
        'AdjustmentAccountComboBox
        '
        Me.AdjustmentAccountComboBox.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AdjustmentItemBindingSource, "AdjustmentAccount", True))
        Me.AdjustmentAccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AdjustmentAccountComboBox.FormattingEnabled = True
        Me.AdjustmentAccountComboBox.Location = New System.Drawing.Point(130, 65)
        Me.AdjustmentAccountComboBox.Name = "AdjustmentAccountComboBox"
        Me.AdjustmentAccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AdjustmentAccountComboBox.TabIndex = 148
        '
        'GLAdjustmentForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 410)
        Me.Controls.Add(Me.AdjustmentAccountComboBox)
        Me.Controls.Add(Me.AdjustmentAccountLabel)
        Me.Controls.Add(Me.MemoLabel)
        Me.Controls.Add(Me.MemoTextBox)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.AdjustmentDetailsGroupBox)
        Me.Controls.Add(Me.RefNumberLabel)
        Me.Controls.Add(Me.RefNumberTextBox)
        Me.Controls.Add(Me.TotalValueLabel)
        Me.Controls.Add(Me.TotalValueTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GLAdjustmentForm"
        Me.Tag = "GLAdjustmentForm"
        Me.Text = "Inventory Adjustment"
        CType(Me.AdjustmentItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AdjustmentDetailsGroupBox.ResumeLayout(False)
        Me.AdjustmentDetailsGroupBox.PerformLayout()
        CType(Me.ItemItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdjustmentDetailsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdjustmentDetailListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TotalValueLabel As System.Windows.Forms.Label
    Friend WithEvents TotalValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RefNumberLabel As System.Windows.Forms.Label
    Friend WithEvents RefNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents AdjustmentDetailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents AdjustmentDetailsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents NewQtyLabel As System.Windows.Forms.Label
    Friend WithEvents NewQtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemLabel As System.Windows.Forms.Label
    Friend WithEvents CurrentQtyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentQtyLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents AdjustmentAccountLabel As System.Windows.Forms.Label
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdjustmentAccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents AdjustmentItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdjustmentDetailListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ValueDifferenceLabel As System.Windows.Forms.Label
    Friend WithEvents ValueDifferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents QtyDifferenceLabel As System.Windows.Forms.Label
    Friend WithEvents QtyDifferenceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NewValueLabel As System.Windows.Forms.Label
    Friend WithEvents NewValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentValueLabel As System.Windows.Forms.Label
    Friend WithEvents ItemItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ItemDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DescriptionDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CurrentValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewQtyDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewValueDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QtyDifferenceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ValueDifferenceDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageList As System.Windows.Forms.ImageList

End Class
