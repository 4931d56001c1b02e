<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formRekvirent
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
        Me.components = New System.ComponentModel.Container()
        Me.RekvirentDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RekvirentBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsRekvirent = New calvaNex.dsRekvirent()
        Me.RekvirentTableAdapter = New calvaNex.dsRekvirentTableAdapters.RekvirentTableAdapter()
        Me.DsReportData = New calvaNex.dsReportData()
        Me.KmPrisBilagViewTableAdapter = New calvaNex.dsReportDataTableAdapters.KmPrisBilagViewTableAdapter()
        Me.KontantPrisBilagViewTableAdapter = New calvaNex.dsReportDataTableAdapters.KontantPrisBilagViewTableAdapter()
        Me.FlexPrisBilagViewTableAdapter = New calvaNex.dsReportDataTableAdapters.FlexPrisBilagViewTableAdapter()
        Me.TimePrisBilagViewTableAdapter = New calvaNex.dsReportDataTableAdapters.TimePrisBilagViewTableAdapter()
        Me.LabelPeriode = New System.Windows.Forms.Label()
        Me.DateTimePickerStart = New System.Windows.Forms.DateTimePicker()
        Me.DateTimePickerSlut = New System.Windows.Forms.DateTimePicker()
        Me.ButtonOpret = New System.Windows.Forms.Button()
        Me.ButtonRediger = New System.Windows.Forms.Button()
        Me.ButtonPassagerPris = New System.Windows.Forms.Button()
        Me.ButtonKmPris = New System.Windows.Forms.Button()
        Me.ButtonKontant = New System.Windows.Forms.Button()
        Me.ButtonFlex = New System.Windows.Forms.Button()
        Me.ButtonTimePris = New System.Windows.Forms.Button()
        Me.ButtonListePDF = New System.Windows.Forms.Button()
        Me.ButtonListeExcel = New System.Windows.Forms.Button()
        CType(Me.RekvirentDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsRekvirent, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReportData, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RekvirentDataGridView
        '
        Me.RekvirentDataGridView.AllowUserToAddRows = False
        Me.RekvirentDataGridView.AllowUserToDeleteRows = False
        Me.RekvirentDataGridView.AllowUserToResizeRows = False
        Me.RekvirentDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RekvirentDataGridView.AutoGenerateColumns = False
        Me.RekvirentDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RekvirentDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.RekvirentDataGridView.DataSource = Me.RekvirentBindingSource
        Me.RekvirentDataGridView.Location = New System.Drawing.Point(12, 12)
        Me.RekvirentDataGridView.MultiSelect = False
        Me.RekvirentDataGridView.Name = "RekvirentDataGridView"
        Me.RekvirentDataGridView.ReadOnly = True
        Me.RekvirentDataGridView.RowHeadersVisible = False
        Me.RekvirentDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RekvirentDataGridView.Size = New System.Drawing.Size(690, 437)
        Me.RekvirentDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "RekvirentNavn"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Rekvirent ID"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 100
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "RekvirentAdresse1"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Navn"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Width = 220
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "RekvirentAdresse2"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Adresse"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.ReadOnly = True
        Me.DataGridViewTextBoxColumn3.Width = 200
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ByNavn"
        Me.DataGridViewTextBoxColumn4.HeaderText = "By"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Width = 140
        '
        'RekvirentBindingSource
        '
        Me.RekvirentBindingSource.DataMember = "Rekvirent"
        Me.RekvirentBindingSource.DataSource = Me.DsRekvirent
        '
        'DsRekvirent
        '
        Me.DsRekvirent.DataSetName = "dsRekvirent"
        Me.DsRekvirent.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RekvirentTableAdapter
        '
        Me.RekvirentTableAdapter.ClearBeforeFill = True
        '
        'DsReportData
        '
        Me.DsReportData.DataSetName = "dsReportData"
        Me.DsReportData.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KmPrisBilagViewTableAdapter
        '
        Me.KmPrisBilagViewTableAdapter.ClearBeforeFill = True
        '
        'KontantPrisBilagViewTableAdapter
        '
        Me.KontantPrisBilagViewTableAdapter.ClearBeforeFill = True
        '
        'FlexPrisBilagViewTableAdapter
        '
        Me.FlexPrisBilagViewTableAdapter.ClearBeforeFill = True
        '
        'TimePrisBilagViewTableAdapter
        '
        Me.TimePrisBilagViewTableAdapter.ClearBeforeFill = True
        '
        'LabelPeriode
        '
        Me.LabelPeriode.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelPeriode.AutoSize = True
        Me.LabelPeriode.Location = New System.Drawing.Point(717, 12)
        Me.LabelPeriode.Name = "LabelPeriode"
        Me.LabelPeriode.Size = New System.Drawing.Size(43, 13)
        Me.LabelPeriode.TabIndex = 1
        Me.LabelPeriode.Text = "Periode"
        '
        'DateTimePickerStart
        '
        Me.DateTimePickerStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePickerStart.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePickerStart.Location = New System.Drawing.Point(720, 28)
        Me.DateTimePickerStart.Name = "DateTimePickerStart"
        Me.DateTimePickerStart.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePickerStart.TabIndex = 2
        '
        'DateTimePickerSlut
        '
        Me.DateTimePickerSlut.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePickerSlut.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DateTimePickerSlut.Location = New System.Drawing.Point(720, 54)
        Me.DateTimePickerSlut.Name = "DateTimePickerSlut"
        Me.DateTimePickerSlut.Size = New System.Drawing.Size(150, 20)
        Me.DateTimePickerSlut.TabIndex = 3
        '
        'ButtonOpret
        '
        Me.ButtonOpret.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonOpret.Location = New System.Drawing.Point(720, 94)
        Me.ButtonOpret.Name = "ButtonOpret"
        Me.ButtonOpret.Size = New System.Drawing.Size(150, 23)
        Me.ButtonOpret.TabIndex = 4
        Me.ButtonOpret.Text = "&Opret"
        Me.ButtonOpret.UseVisualStyleBackColor = True
        '
        'ButtonRediger
        '
        Me.ButtonRediger.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonRediger.Location = New System.Drawing.Point(720, 123)
        Me.ButtonRediger.Name = "ButtonRediger"
        Me.ButtonRediger.Size = New System.Drawing.Size(150, 23)
        Me.ButtonRediger.TabIndex = 5
        Me.ButtonRediger.Text = "&Redigér"
        Me.ButtonRediger.UseVisualStyleBackColor = True
        '
        'ButtonPassagerPris
        '
        Me.ButtonPassagerPris.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonPassagerPris.Location = New System.Drawing.Point(720, 166)
        Me.ButtonPassagerPris.Name = "ButtonPassagerPris"
        Me.ButtonPassagerPris.Size = New System.Drawing.Size(150, 23)
        Me.ButtonPassagerPris.TabIndex = 6
        Me.ButtonPassagerPris.Text = "Passagerpris-bilag"
        Me.ButtonPassagerPris.UseVisualStyleBackColor = True
        '
        'ButtonKmPris
        '
        Me.ButtonKmPris.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonKmPris.Location = New System.Drawing.Point(720, 195)
        Me.ButtonKmPris.Name = "ButtonKmPris"
        Me.ButtonKmPris.Size = New System.Drawing.Size(150, 23)
        Me.ButtonKmPris.TabIndex = 7
        Me.ButtonKmPris.Text = "Km-pris-bilag"
        Me.ButtonKmPris.UseVisualStyleBackColor = True
        '
        'ButtonKontant
        '
        Me.ButtonKontant.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonKontant.Location = New System.Drawing.Point(720, 224)
        Me.ButtonKontant.Name = "ButtonKontant"
        Me.ButtonKontant.Size = New System.Drawing.Size(150, 23)
        Me.ButtonKontant.TabIndex = 8
        Me.ButtonKontant.Text = "Kontant-bilag"
        Me.ButtonKontant.UseVisualStyleBackColor = True
        '
        'ButtonFlex
        '
        Me.ButtonFlex.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonFlex.Location = New System.Drawing.Point(720, 253)
        Me.ButtonFlex.Name = "ButtonFlex"
        Me.ButtonFlex.Size = New System.Drawing.Size(150, 23)
        Me.ButtonFlex.TabIndex = 9
        Me.ButtonFlex.Text = "Flex-bilag"
        Me.ButtonFlex.UseVisualStyleBackColor = True
        '
        'ButtonTimePris
        '
        Me.ButtonTimePris.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonTimePris.Location = New System.Drawing.Point(720, 282)
        Me.ButtonTimePris.Name = "ButtonTimePris"
        Me.ButtonTimePris.Size = New System.Drawing.Size(150, 23)
        Me.ButtonTimePris.TabIndex = 10
        Me.ButtonTimePris.Text = "Timepris-bilag"
        Me.ButtonTimePris.UseVisualStyleBackColor = True
        '
        'ButtonListePDF
        '
        Me.ButtonListePDF.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonListePDF.Location = New System.Drawing.Point(720, 325)
        Me.ButtonListePDF.Name = "ButtonListePDF"
        Me.ButtonListePDF.Size = New System.Drawing.Size(150, 23)
        Me.ButtonListePDF.TabIndex = 11
        Me.ButtonListePDF.Text = "Tureliste (PDF)"
        Me.ButtonListePDF.UseVisualStyleBackColor = True
        '
        'ButtonListeExcel
        '
        Me.ButtonListeExcel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonListeExcel.Location = New System.Drawing.Point(720, 354)
        Me.ButtonListeExcel.Name = "ButtonListeExcel"
        Me.ButtonListeExcel.Size = New System.Drawing.Size(150, 23)
        Me.ButtonListeExcel.TabIndex = 12
        Me.ButtonListeExcel.Text = "Tureliste (Excel)"
        Me.ButtonListeExcel.UseVisualStyleBackColor = True
        '
        'formRekvirent
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 461)
        Me.Controls.Add(Me.ButtonListeExcel)
        Me.Controls.Add(Me.ButtonListePDF)
        Me.Controls.Add(Me.ButtonTimePris)
        Me.Controls.Add(Me.ButtonFlex)
        Me.Controls.Add(Me.ButtonKontant)
        Me.Controls.Add(Me.ButtonKmPris)
        Me.Controls.Add(Me.ButtonPassagerPris)
        Me.Controls.Add(Me.ButtonRediger)
        Me.Controls.Add(Me.ButtonOpret)
        Me.Controls.Add(Me.DateTimePickerSlut)
        Me.Controls.Add(Me.DateTimePickerStart)
        Me.Controls.Add(Me.LabelPeriode)
        Me.Controls.Add(Me.RekvirentDataGridView)
        Me.Name = "formRekvirent"
        Me.Text = "Rekvirenter (Konti)"
        CType(Me.RekvirentDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RekvirentBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsRekvirent, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReportData, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RekvirentDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RekvirentBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsRekvirent As calvaNex.dsRekvirent
    Friend WithEvents RekvirentTableAdapter As calvaNex.dsRekvirentTableAdapters.RekvirentTableAdapter
    Friend WithEvents DsReportData As calvaNex.dsReportData
    Friend WithEvents KmPrisBilagViewTableAdapter As calvaNex.dsReportDataTableAdapters.KmPrisBilagViewTableAdapter
    Friend WithEvents KontantPrisBilagViewTableAdapter As calvaNex.dsReportDataTableAdapters.KontantPrisBilagViewTableAdapter
    Friend WithEvents FlexPrisBilagViewTableAdapter As calvaNex.dsReportDataTableAdapters.FlexPrisBilagViewTableAdapter
    Friend WithEvents TimePrisBilagViewTableAdapter As calvaNex.dsReportDataTableAdapters.TimePrisBilagViewTableAdapter
    Friend WithEvents LabelPeriode As System.Windows.Forms.Label
    Friend WithEvents DateTimePickerStart As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateTimePickerSlut As System.Windows.Forms.DateTimePicker
    Friend WithEvents ButtonOpret As System.Windows.Forms.Button
    Friend WithEvents ButtonRediger As System.Windows.Forms.Button
    Friend WithEvents ButtonPassagerPris As System.Windows.Forms.Button
    Friend WithEvents ButtonKmPris As System.Windows.Forms.Button
    Friend WithEvents ButtonKontant As System.Windows.Forms.Button
    Friend WithEvents ButtonFlex As System.Windows.Forms.Button
    Friend WithEvents ButtonTimePris As System.Windows.Forms.Button
    Friend WithEvents ButtonListePDF As System.Windows.Forms.Button
    Friend WithEvents ButtonListeExcel As System.Windows.Forms.Button
End Class
