<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dia_dipe
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.DipeDS = New mnu_dipe.ds_dipe
        Me.DIPENDENTIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DIPENDENTITableAdapter = New mnu_dipe.DipeDSTableAdapters.DIPENDENTITableAdapter
        Me.DICODDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DINOMEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIINDIDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DICITDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DICAPDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIPRDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DITELDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DIQUALDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DipeDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DIPENDENTIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 274)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "OK"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Annulla"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DICODDataGridViewTextBoxColumn, Me.DINOMEDataGridViewTextBoxColumn, Me.DIINDIDataGridViewTextBoxColumn, Me.DICITDataGridViewTextBoxColumn, Me.DICAPDataGridViewTextBoxColumn, Me.DIPRDataGridViewTextBoxColumn, Me.DITELDataGridViewTextBoxColumn, Me.DIQUALDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DIPENDENTIBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(9, 19)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(413, 236)
        Me.DataGridView1.TabIndex = 1
        '
        'DipeDS
        '
        Me.DipeDS.DataSetName = "DipeDS"
        Me.DipeDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DIPENDENTIBindingSource
        '
        Me.DIPENDENTIBindingSource.DataMember = "DIPENDENTI"
        Me.DIPENDENTIBindingSource.DataSource = Me.DipeDS
        '
        'DIPENDENTITableAdapter
        '
        Me.DIPENDENTITableAdapter.ClearBeforeFill = True
        '
        'DICODDataGridViewTextBoxColumn
        '
        Me.DICODDataGridViewTextBoxColumn.DataPropertyName = "DI_COD"
        Me.DICODDataGridViewTextBoxColumn.HeaderText = "Codice"
        Me.DICODDataGridViewTextBoxColumn.Name = "DICODDataGridViewTextBoxColumn"
        Me.DICODDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DINOMEDataGridViewTextBoxColumn
        '
        Me.DINOMEDataGridViewTextBoxColumn.DataPropertyName = "DI_NOME"
        Me.DINOMEDataGridViewTextBoxColumn.HeaderText = "Cognome e Nome"
        Me.DINOMEDataGridViewTextBoxColumn.Name = "DINOMEDataGridViewTextBoxColumn"
        Me.DINOMEDataGridViewTextBoxColumn.ReadOnly = True
        Me.DINOMEDataGridViewTextBoxColumn.Width = 250
        '
        'DIINDIDataGridViewTextBoxColumn
        '
        Me.DIINDIDataGridViewTextBoxColumn.DataPropertyName = "DI_INDI"
        Me.DIINDIDataGridViewTextBoxColumn.HeaderText = "DI_INDI"
        Me.DIINDIDataGridViewTextBoxColumn.Name = "DIINDIDataGridViewTextBoxColumn"
        Me.DIINDIDataGridViewTextBoxColumn.ReadOnly = True
        Me.DIINDIDataGridViewTextBoxColumn.Visible = False
        '
        'DICITDataGridViewTextBoxColumn
        '
        Me.DICITDataGridViewTextBoxColumn.DataPropertyName = "DI_CIT"
        Me.DICITDataGridViewTextBoxColumn.HeaderText = "DI_CIT"
        Me.DICITDataGridViewTextBoxColumn.Name = "DICITDataGridViewTextBoxColumn"
        Me.DICITDataGridViewTextBoxColumn.ReadOnly = True
        Me.DICITDataGridViewTextBoxColumn.Visible = False
        '
        'DICAPDataGridViewTextBoxColumn
        '
        Me.DICAPDataGridViewTextBoxColumn.DataPropertyName = "DI_CAP"
        Me.DICAPDataGridViewTextBoxColumn.HeaderText = "DI_CAP"
        Me.DICAPDataGridViewTextBoxColumn.Name = "DICAPDataGridViewTextBoxColumn"
        Me.DICAPDataGridViewTextBoxColumn.ReadOnly = True
        Me.DICAPDataGridViewTextBoxColumn.Visible = False
        '
        'DIPRDataGridViewTextBoxColumn
        '
        Me.DIPRDataGridViewTextBoxColumn.DataPropertyName = "DI_PR"
        Me.DIPRDataGridViewTextBoxColumn.HeaderText = "DI_PR"
        Me.DIPRDataGridViewTextBoxColumn.Name = "DIPRDataGridViewTextBoxColumn"
        Me.DIPRDataGridViewTextBoxColumn.ReadOnly = True
        Me.DIPRDataGridViewTextBoxColumn.Visible = False
        '
        'DITELDataGridViewTextBoxColumn
        '
        Me.DITELDataGridViewTextBoxColumn.DataPropertyName = "DI_TEL"
        Me.DITELDataGridViewTextBoxColumn.HeaderText = "DI_TEL"
        Me.DITELDataGridViewTextBoxColumn.Name = "DITELDataGridViewTextBoxColumn"
        Me.DITELDataGridViewTextBoxColumn.ReadOnly = True
        Me.DITELDataGridViewTextBoxColumn.Visible = False
        '
        'DIQUALDataGridViewTextBoxColumn
        '
        Me.DIQUALDataGridViewTextBoxColumn.DataPropertyName = "DI_QUAL"
        Me.DIQUALDataGridViewTextBoxColumn.HeaderText = "DI_QUAL"
        Me.DIQUALDataGridViewTextBoxColumn.Name = "DIQUALDataGridViewTextBoxColumn"
        Me.DIQUALDataGridViewTextBoxColumn.ReadOnly = True
        Me.DIQUALDataGridViewTextBoxColumn.Visible = False
        '
        'Dia_dipe
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(435, 315)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dia_dipe"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Scelta dipendente"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DipeDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DIPENDENTIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DipeDS As mnu_dipe.ds_dipe
    Friend WithEvents DIPENDENTIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DIPENDENTITableAdapter As mnu_dipe.DipeDSTableAdapters.DIPENDENTITableAdapter
    Friend WithEvents DICODDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DINOMEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIINDIDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DICITDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DICAPDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIPRDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DITELDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DIQUALDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
