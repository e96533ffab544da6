<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form9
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
        Me.AsistanDataSet = New ValbeZa.AsistanDataSet()
        Me.KuluplerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KuluplerTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.kuluplerTableAdapter()
        Me.TableAdapterManager = New ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager()
        Me.KuluplerComboBox = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KuluplerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AsistanDataSet
        '
        Me.AsistanDataSet.DataSetName = "AsistanDataSet"
        Me.AsistanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KuluplerBindingSource
        '
        Me.KuluplerBindingSource.DataMember = "kulupler"
        Me.KuluplerBindingSource.DataSource = Me.AsistanDataSet
        '
        'KuluplerTableAdapter
        '
        Me.KuluplerTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.kuluplerTableAdapter = Me.KuluplerTableAdapter
        Me.TableAdapterManager.KurumBilgiTableAdapter = Nothing
        Me.TableAdapterManager.nobet_yerleriTableAdapter = Nothing
        Me.TableAdapterManager.ogretmen_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenMailBilgiTableAdapter = Nothing
        Me.TableAdapterManager.siniflarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'KuluplerComboBox
        '
        Me.KuluplerComboBox.DataSource = Me.KuluplerBindingSource
        Me.KuluplerComboBox.DisplayMember = "kulup_adi"
        Me.KuluplerComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KuluplerComboBox.FormattingEnabled = True
        Me.KuluplerComboBox.Location = New System.Drawing.Point(70, 97)
        Me.KuluplerComboBox.Name = "KuluplerComboBox"
        Me.KuluplerComboBox.Size = New System.Drawing.Size(300, 21)
        Me.KuluplerComboBox.TabIndex = 1
        Me.KuluplerComboBox.ValueMember = "kulup_kodu"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(144, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Egitici Kol (Kulup) Adini Seciniz"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.okeyikon
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(173, 159)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(94, 45)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "TAMAM"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Form9
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(441, 261)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.KuluplerComboBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form9"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Egitici Kol (Kulup) Secimi"
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KuluplerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents AsistanDataSet As ValbeZa.AsistanDataSet
    Friend WithEvents KuluplerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KuluplerTableAdapter As ValbeZa.AsistanDataSetTableAdapters.kuluplerTableAdapter
    Friend WithEvents TableAdapterManager As ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KuluplerComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
