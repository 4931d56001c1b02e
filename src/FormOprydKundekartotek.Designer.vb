<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormOprydKundekartotek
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
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Me.DataGridView1 = New System.Windows.Forms.DataGridView
    Me.DsOprydning = New calvaNex.dsOprydning
    Me.KunderBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.KunderTableAdapter = New calvaNex.dsOprydningTableAdapters.KunderTableAdapter
    Me.KundeNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.KundeNavnDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.KundeAdresse1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.KundePostNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.StartDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.SlutDatoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.UgeplanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.DagsplanDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.KundeIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DsOprydning, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KunderBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'DataGridView1
    '
    Me.DataGridView1.AllowUserToAddRows = False
    Me.DataGridView1.AllowUserToResizeColumns = False
    Me.DataGridView1.AllowUserToResizeRows = False
    Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.DataGridView1.AutoGenerateColumns = False
    DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
    DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
    Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KundeNummerDataGridViewTextBoxColumn, Me.KundeNavnDataGridViewTextBoxColumn, Me.KundeAdresse1DataGridViewTextBoxColumn, Me.KundePostNrDataGridViewTextBoxColumn, Me.StartDatoDataGridViewTextBoxColumn, Me.SlutDatoDataGridViewTextBoxColumn, Me.UgeplanDataGridViewTextBoxColumn, Me.DagsplanDataGridViewTextBoxColumn, Me.KundeIDDataGridViewTextBoxColumn})
    Me.DataGridView1.DataSource = Me.KunderBindingSource
    Me.DataGridView1.Location = New System.Drawing.Point(12, 12)
    Me.DataGridView1.Name = "DataGridView1"
    Me.DataGridView1.ReadOnly = True
    Me.DataGridView1.RowHeadersVisible = False
    Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.DataGridView1.Size = New System.Drawing.Size(948, 619)
    Me.DataGridView1.TabIndex = 0
    '
    'DsOprydning
    '
    Me.DsOprydning.DataSetName = "dsOprydning"
    Me.DsOprydning.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'KunderBindingSource
    '
    Me.KunderBindingSource.DataMember = "Kunder"
    Me.KunderBindingSource.DataSource = Me.DsOprydning
    '
    'KunderTableAdapter
    '
    Me.KunderTableAdapter.ClearBeforeFill = True
    '
    'KundeNummerDataGridViewTextBoxColumn
    '
    Me.KundeNummerDataGridViewTextBoxColumn.DataPropertyName = "KundeNummer"
    Me.KundeNummerDataGridViewTextBoxColumn.HeaderText = "Kundenr."
    Me.KundeNummerDataGridViewTextBoxColumn.Name = "KundeNummerDataGridViewTextBoxColumn"
    Me.KundeNummerDataGridViewTextBoxColumn.ReadOnly = True
    '
    'KundeNavnDataGridViewTextBoxColumn
    '
    Me.KundeNavnDataGridViewTextBoxColumn.DataPropertyName = "KundeNavn"
    Me.KundeNavnDataGridViewTextBoxColumn.HeaderText = "Navn"
    Me.KundeNavnDataGridViewTextBoxColumn.Name = "KundeNavnDataGridViewTextBoxColumn"
    Me.KundeNavnDataGridViewTextBoxColumn.ReadOnly = True
    Me.KundeNavnDataGridViewTextBoxColumn.Width = 200
    '
    'KundeAdresse1DataGridViewTextBoxColumn
    '
    Me.KundeAdresse1DataGridViewTextBoxColumn.DataPropertyName = "KundeAdresse1"
    Me.KundeAdresse1DataGridViewTextBoxColumn.HeaderText = "Adresse"
    Me.KundeAdresse1DataGridViewTextBoxColumn.Name = "KundeAdresse1DataGridViewTextBoxColumn"
    Me.KundeAdresse1DataGridViewTextBoxColumn.ReadOnly = True
    Me.KundeAdresse1DataGridViewTextBoxColumn.Width = 200
    '
    'KundePostNrDataGridViewTextBoxColumn
    '
    Me.KundePostNrDataGridViewTextBoxColumn.DataPropertyName = "KundePostNr"
    Me.KundePostNrDataGridViewTextBoxColumn.HeaderText = "Postnr"
    Me.KundePostNrDataGridViewTextBoxColumn.Name = "KundePostNrDataGridViewTextBoxColumn"
    Me.KundePostNrDataGridViewTextBoxColumn.ReadOnly = True
    Me.KundePostNrDataGridViewTextBoxColumn.Width = 60
    '
    'StartDatoDataGridViewTextBoxColumn
    '
    Me.StartDatoDataGridViewTextBoxColumn.DataPropertyName = "StartDato"
    DataGridViewCellStyle2.Format = "d"
    Me.StartDatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
    Me.StartDatoDataGridViewTextBoxColumn.HeaderText = "Startdato"
    Me.StartDatoDataGridViewTextBoxColumn.Name = "StartDatoDataGridViewTextBoxColumn"
    Me.StartDatoDataGridViewTextBoxColumn.ReadOnly = True
    Me.StartDatoDataGridViewTextBoxColumn.Width = 80
    '
    'SlutDatoDataGridViewTextBoxColumn
    '
    Me.SlutDatoDataGridViewTextBoxColumn.DataPropertyName = "SlutDato"
    DataGridViewCellStyle3.Format = "d"
    Me.SlutDatoDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
    Me.SlutDatoDataGridViewTextBoxColumn.HeaderText = "Slutdato"
    Me.SlutDatoDataGridViewTextBoxColumn.Name = "SlutDatoDataGridViewTextBoxColumn"
    Me.SlutDatoDataGridViewTextBoxColumn.ReadOnly = True
    Me.SlutDatoDataGridViewTextBoxColumn.Width = 80
    '
    'UgeplanDataGridViewTextBoxColumn
    '
    Me.UgeplanDataGridViewTextBoxColumn.DataPropertyName = "Ugeplan"
    DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle4.Format = "N0"
    DataGridViewCellStyle4.NullValue = Nothing
    Me.UgeplanDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
    Me.UgeplanDataGridViewTextBoxColumn.HeaderText = "Ugeplan"
    Me.UgeplanDataGridViewTextBoxColumn.Name = "UgeplanDataGridViewTextBoxColumn"
    Me.UgeplanDataGridViewTextBoxColumn.ReadOnly = True
    '
    'DagsplanDataGridViewTextBoxColumn
    '
    Me.DagsplanDataGridViewTextBoxColumn.DataPropertyName = "Dagsplan"
    DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
    DataGridViewCellStyle5.Format = "N0"
    Me.DagsplanDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
    Me.DagsplanDataGridViewTextBoxColumn.HeaderText = "Dagsplan"
    Me.DagsplanDataGridViewTextBoxColumn.Name = "DagsplanDataGridViewTextBoxColumn"
    Me.DagsplanDataGridViewTextBoxColumn.ReadOnly = True
    '
    'KundeIDDataGridViewTextBoxColumn
    '
    Me.KundeIDDataGridViewTextBoxColumn.DataPropertyName = "KundeID"
    Me.KundeIDDataGridViewTextBoxColumn.HeaderText = "KundeID"
    Me.KundeIDDataGridViewTextBoxColumn.Name = "KundeIDDataGridViewTextBoxColumn"
    Me.KundeIDDataGridViewTextBoxColumn.ReadOnly = True
    Me.KundeIDDataGridViewTextBoxColumn.Visible = False
    '
    'FormOprydKundekartotek
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(972, 698)
    Me.Controls.Add(Me.DataGridView1)
    Me.Name = "FormOprydKundekartotek"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Ryd op i Kundekartotek"
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DsOprydning, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KunderBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
  Friend WithEvents DsOprydning As calvaNex.dsOprydning
  Friend WithEvents KunderBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents KunderTableAdapter As calvaNex.dsOprydningTableAdapters.KunderTableAdapter
  Friend WithEvents KundeNummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KundeNavnDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KundeAdresse1DataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KundePostNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents StartDatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents SlutDatoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents UgeplanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DagsplanDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KundeIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
