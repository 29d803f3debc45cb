<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GLJournalEntryForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GLJournalEntryForm))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.OutOfBallanceByLabel = New System.Windows.Forms.Label
        Me.OutOfBallanceByTextBox = New System.Windows.Forms.TextBox
        Me.JournalEntryItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EntryNoLabel = New System.Windows.Forms.Label
        Me.EntryNoTextBox = New System.Windows.Forms.TextBox
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.JournalEntryDetailsGroupBox = New System.Windows.Forms.GroupBox
        Me.MemoLabel = New System.Windows.Forms.Label
        Me.MemoTextBox = New System.Windows.Forms.TextBox
        Me.AccountLabel = New System.Windows.Forms.Label
        Me.CreditTextBox = New System.Windows.Forms.TextBox
        Me.AccountComboBox = New System.Windows.Forms.ComboBox
        Me.CreditLabel = New System.Windows.Forms.Label
        Me.DebitLabel = New System.Windows.Forms.Label
        Me.DebitTextBox = New System.Windows.Forms.TextBox
        Me.RemoveButton = New System.Windows.Forms.Button
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.ClearButton = New System.Windows.Forms.Button
        Me.AddButton = New System.Windows.Forms.Button
        Me.JournalEntryDetailsGridView = New System.Windows.Forms.DataGridView
        Me.AccountDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CreditDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DebitDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MemoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EntryNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.JournalEntryDetailListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DateLabel = New System.Windows.Forms.Label
        Me.DateDateTimePicker = New System.Windows.Forms.DateTimePicker
        CType(Me.JournalEntryItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JournalEntryDetailsGroupBox.SuspendLayout()
        CType(Me.JournalEntryDetailsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.JournalEntryDetailListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OutOfBallanceByLabel
        '
        Me.OutOfBallanceByLabel.AutoSize = True
        Me.OutOfBallanceByLabel.Location = New System.Drawing.Point(304, 43)
        Me.OutOfBallanceByLabel.Name = "OutOfBallanceByLabel"
        Me.OutOfBallanceByLabel.Size = New System.Drawing.Size(100, 13)
        Me.OutOfBallanceByLabel.TabIndex = 61
        Me.OutOfBallanceByLabel.Text = "Out Of Ballance By:"
        '
        'OutOfBallanceByTextBox
        '
        Me.OutOfBallanceByTextBox.Location = New System.Drawing.Point(410, 40)
        Me.OutOfBallanceByTextBox.Name = "OutOfBallanceByTextBox"
        Me.OutOfBallanceByTextBox.ReadOnly = True
        Me.OutOfBallanceByTextBox.Size = New System.Drawing.Size(200, 20)
        Me.OutOfBallanceByTextBox.TabIndex = 60
        '
        'JournalEntryItemBindingSource
        '
        Me.JournalEntryItemBindingSource.DataSource = GetType(ObleVik.MelvatoOnlineWebService.JournalEntryItem)
        '
        'EntryNoLabel
        '
        Me.EntryNoLabel.AutoSize = True
        Me.EntryNoLabel.Location = New System.Drawing.Point(21, 14)
        Me.EntryNoLabel.Name = "EntryNoLabel"
        Me.EntryNoLabel.Size = New System.Drawing.Size(51, 13)
        Me.EntryNoLabel.TabIndex = 65
        Me.EntryNoLabel.Text = "Entry No:"
        '
        'EntryNoTextBox
        '
        Me.EntryNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.JournalEntryItemBindingSource, "EntryNo", True))
        Me.EntryNoTextBox.Location = New System.Drawing.Point(80, 11)
        Me.EntryNoTextBox.Name = "EntryNoTextBox"
        Me.EntryNoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.EntryNoTextBox.TabIndex = 64
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'JournalEntryDetailsGroupBox
        '
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.MemoLabel)
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.MemoTextBox)
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.AccountLabel)
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.CreditTextBox)
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.AccountComboBox)
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.CreditLabel)
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.DebitLabel)
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.DebitTextBox)
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.RemoveButton)
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.ClearButton)
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.AddButton)
        Me.JournalEntryDetailsGroupBox.Controls.Add(Me.JournalEntryDetailsGridView)
        Me.JournalEntryDetailsGroupBox.Location = New System.Drawing.Point(16, 80)
        Me.JournalEntryDetailsGroupBox.Name = "JournalEntryDetailsGroupBox"
        Me.JournalEntryDetailsGroupBox.Size = New System.Drawing.Size(624, 254)
        Me.JournalEntryDetailsGroupBox.TabIndex = 124
        Me.JournalEntryDetailsGroupBox.TabStop = False
        Me.JournalEntryDetailsGroupBox.Text = "Journal Entry Details:"
        '
        'MemoLabel
        '
        Me.MemoLabel.AutoSize = True
        Me.MemoLabel.Location = New System.Drawing.Point(349, 32)
        Me.MemoLabel.Name = "MemoLabel"
        Me.MemoLabel.Size = New System.Drawing.Size(39, 13)
        Me.MemoLabel.TabIndex = 151
        Me.MemoLabel.Text = "Memo:"
        '
        'MemoTextBox
        '
        Me.MemoTextBox.Location = New System.Drawing.Point(394, 29)
        Me.MemoTextBox.Name = "MemoTextBox"
        Me.MemoTextBox.Size = New System.Drawing.Size(200, 20)
        Me.MemoTextBox.TabIndex = 150
        '
        'AccountLabel
        '
        Me.AccountLabel.AutoSize = True
        Me.AccountLabel.Location = New System.Drawing.Point(9, 32)
        Me.AccountLabel.Name = "AccountLabel"
        Me.AccountLabel.Size = New System.Drawing.Size(50, 13)
        Me.AccountLabel.TabIndex = 149
        Me.AccountLabel.Text = "Account:"
        '
        'CreditTextBox
        '
        Me.CreditTextBox.Location = New System.Drawing.Point(64, 77)
        Me.CreditTextBox.Name = "CreditTextBox"
        Me.CreditTextBox.Size = New System.Drawing.Size(200, 20)
        Me.CreditTextBox.TabIndex = 148
        '
        'AccountComboBox
        '
        Me.AccountComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.AccountComboBox.FormattingEnabled = True
        Me.AccountComboBox.Location = New System.Drawing.Point(65, 24)
        Me.AccountComboBox.Name = "AccountComboBox"
        Me.AccountComboBox.Size = New System.Drawing.Size(200, 21)
        Me.AccountComboBox.TabIndex = 147
        '
        'CreditLabel
        '
        Me.CreditLabel.AutoSize = True
        Me.CreditLabel.Location = New System.Drawing.Point(22, 84)
        Me.CreditLabel.Name = "CreditLabel"
        Me.CreditLabel.Size = New System.Drawing.Size(37, 13)
        Me.CreditLabel.TabIndex = 146
        Me.CreditLabel.Text = "Credit:"
        '
        'DebitLabel
        '
        Me.DebitLabel.AutoSize = True
        Me.DebitLabel.Location = New System.Drawing.Point(24, 58)
        Me.DebitLabel.Name = "DebitLabel"
        Me.DebitLabel.Size = New System.Drawing.Size(35, 13)
        Me.DebitLabel.TabIndex = 145
        Me.DebitLabel.Text = "Debit:"
        '
        'DebitTextBox
        '
        Me.DebitTextBox.Location = New System.Drawing.Point(64, 51)
        Me.DebitTextBox.Name = "DebitTextBox"
        Me.DebitTextBox.Size = New System.Drawing.Size(200, 20)
        Me.DebitTextBox.TabIndex = 144
        '
        'RemoveButton
        '
        Me.RemoveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RemoveButton.ImageIndex = 1
        Me.RemoveButton.ImageList = Me.ImageList
        Me.RemoveButton.Location = New System.Drawing.Point(207, 116)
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
        Me.ClearButton.Location = New System.Drawing.Point(111, 116)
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
        Me.AddButton.Location = New System.Drawing.Point(15, 116)
        Me.AddButton.Name = "AddButton"
        Me.AddButton.Size = New System.Drawing.Size(90, 23)
        Me.AddButton.TabIndex = 101
        Me.AddButton.Text = "Add"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'JournalEntryDetailsGridView
        '
        Me.JournalEntryDetailsGridView.AutoGenerateColumns = False
        Me.JournalEntryDetailsGridView.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.JournalEntryDetailsGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.JournalEntryDetailsGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AccountDataGridViewTextBoxColumn, Me.CreditDataGridViewTextBoxColumn, Me.DebitDataGridViewTextBoxColumn, Me.NoDataGridViewTextBoxColumn, Me.MemoDataGridViewTextBoxColumn, Me.EntryNoDataGridViewTextBoxColumn})
        Me.JournalEntryDetailsGridView.DataSource = Me.JournalEntryDetailListBindingSource
        Me.JournalEntryDetailsGridView.Location = New System.Drawing.Point(7, 145)
        Me.JournalEntryDetailsGridView.MultiSelect = False
        Me.JournalEntryDetailsGridView.Name = "JournalEntryDetailsGridView"
        Me.JournalEntryDetailsGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.JournalEntryDetailsGridView.Size = New System.Drawing.Size(611, 102)
        Me.JournalEntryDetailsGridView.TabIndex = 100
        '
        'AccountDataGridViewTextBoxColumn
        '
        Me.AccountDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.AccountDataGridViewTextBoxColumn.DataPropertyName = "Account"
        Me.AccountDataGridViewTextBoxColumn.HeaderText = "Account"
        Me.AccountDataGridViewTextBoxColumn.Name = "AccountDataGridViewTextBoxColumn"
        Me.AccountDataGridViewTextBoxColumn.Width = 72
        '
        'CreditDataGridViewTextBoxColumn
        '
        Me.CreditDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.CreditDataGridViewTextBoxColumn.DataPropertyName = "Credit"
        DataGridViewCellStyle6.Format = "0.00 USD"
        DataGridViewCellStyle6.NullValue = "0.00 USD"
        Me.CreditDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.CreditDataGridViewTextBoxColumn.HeaderText = "Credit"
        Me.CreditDataGridViewTextBoxColumn.Name = "CreditDataGridViewTextBoxColumn"
        Me.CreditDataGridViewTextBoxColumn.Width = 59
        '
        'DebitDataGridViewTextBoxColumn
        '
        Me.DebitDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.DebitDataGridViewTextBoxColumn.DataPropertyName = "Debit"
        DataGridViewCellStyle7.Format = "0.00 USD"
        DataGridViewCellStyle7.NullValue = "0.00 USD"
        Me.DebitDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle7
        Me.DebitDataGridViewTextBoxColumn.HeaderText = "Debit"
        Me.DebitDataGridViewTextBoxColumn.Name = "DebitDataGridViewTextBoxColumn"
        Me.DebitDataGridViewTextBoxColumn.Width = 57
        '
        'NoDataGridViewTextBoxColumn
        '
        Me.NoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.NoDataGridViewTextBoxColumn.DataPropertyName = "No"
        Me.NoDataGridViewTextBoxColumn.HeaderText = "No"
        Me.NoDataGridViewTextBoxColumn.Name = "NoDataGridViewTextBoxColumn"
        Me.NoDataGridViewTextBoxColumn.Width = 46
        '
        'MemoDataGridViewTextBoxColumn
        '
        Me.MemoDataGridViewTextBoxColumn.DataPropertyName = "Memo"
        Me.MemoDataGridViewTextBoxColumn.HeaderText = "Memo"
        Me.MemoDataGridViewTextBoxColumn.Name = "MemoDataGridViewTextBoxColumn"
        '
        'EntryNoDataGridViewTextBoxColumn
        '
        Me.EntryNoDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.EntryNoDataGridViewTextBoxColumn.DataPropertyName = "EntryNo"
        Me.EntryNoDataGridViewTextBoxColumn.HeaderText = "EntryNo"
        Me.EntryNoDataGridViewTextBoxColumn.Name = "EntryNoDataGridViewTextBoxColumn"
        Me.EntryNoDataGridViewTextBoxColumn.Width = 70
        '
        'JournalEntryDetailListBindingSource
        '
        Me.JournalEntryDetailListBindingSource.DataMember = "JournalEntryDetailList"
        Me.JournalEntryDetailListBindingSource.DataSource = Me.JournalEntryItemBindingSource
        '
        'DateLabel
        '
        Me.DateLabel.AutoSize = True
        Me.DateLabel.Location = New System.Drawing.Point(41, 43)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Size = New System.Drawing.Size(33, 13)
        Me.DateLabel.TabIndex = 126
        Me.DateLabel.Text = "Date:"
        '
        'DateDateTimePicker
        '
        Me.DateDateTimePicker.CustomFormat = ""
        Me.DateDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.JournalEntryItemBindingSource, "EntryDate", True))
        Me.DateDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateDateTimePicker.Location = New System.Drawing.Point(80, 39)
        Me.DateDateTimePicker.Name = "DateDateTimePicker"
        Me.DateDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DateDateTimePicker.TabIndex = 125
        Me.DateDateTimePicker.Value = New Date(2007, 4, 16, 0, 0, 0, 0)
        '
        'GLJournalEntryForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 410)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.DateDateTimePicker)
        Me.Controls.Add(Me.JournalEntryDetailsGroupBox)
        Me.Controls.Add(Me.EntryNoLabel)
        Me.Controls.Add(Me.EntryNoTextBox)
        Me.Controls.Add(Me.OutOfBallanceByLabel)
        Me.Controls.Add(Me.OutOfBallanceByTextBox)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "GLJournalEntryForm"
        Me.Tag = "GLJournalEntryForm"
        Me.Text = "Journal Entry"
        CType(Me.JournalEntryItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.JournalEntryDetailsGroupBox.ResumeLayout(False)
        Me.JournalEntryDetailsGroupBox.PerformLayout()
        CType(Me.JournalEntryDetailsGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.JournalEntryDetailListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OutOfBallanceByLabel As System.Windows.Forms.Label
    Friend WithEvents OutOfBallanceByTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EntryNoLabel As System.Windows.Forms.Label
    Friend WithEvents EntryNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents JournalEntryDetailsGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents JournalEntryDetailsGridView As System.Windows.Forms.DataGridView
    Friend WithEvents RemoveButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents MemoLabel As System.Windows.Forms.Label
    Friend WithEvents MemoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountLabel As System.Windows.Forms.Label
    Friend WithEvents CreditTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents CreditLabel As System.Windows.Forms.Label
    Friend WithEvents DebitLabel As System.Windows.Forms.Label
    Friend WithEvents DebitTextBox As System.Windows.Forms.TextBox
    Friend WithEvents JournalEntryItemBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents DateDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents JournalEntryDetailListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AccountDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CreditDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DebitDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MemoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EntryNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
End Class
