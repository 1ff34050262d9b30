<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class vahed_archive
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
    Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
    Dim Label14 As System.Windows.Forms.Label
    Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
    Me.Button2 = New System.Windows.Forms.Button
    Me.dell_Button = New System.Windows.Forms.Button
    Me.DataGridView2 = New System.Windows.Forms.DataGridView
    Me.DataSet1 = New zaltatra.DataSet1
    Me.vahed_box = New System.Windows.Forms.TextBox
    Me.Button1 = New System.Windows.Forms.Button
    Me.AnbarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.AnbarTableAdapter = New zaltatra.DataSet1TableAdapters.anbarTableAdapter
    Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
    Me.NameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
    Label14 = New System.Windows.Forms.Label
    Me.TableLayoutPanel1.SuspendLayout()
    CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.AnbarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label14
    '
    Label14.AutoSize = True
    Label14.Location = New System.Drawing.Point(353, 14)
    Label14.Name = "Label14"
    Label14.Size = New System.Drawing.Size(47, 13)
    Label14.TabIndex = 527
    Label14.Text = "نام گروه:"
    '
    'TableLayoutPanel1
    '
    Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
    Me.TableLayoutPanel1.BackColor = System.Drawing.Color.Transparent
    Me.TableLayoutPanel1.ColumnCount = 2
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 62.12766!))
    Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 37.87234!))
    Me.TableLayoutPanel1.Controls.Add(Me.Button2, 0, 0)
    Me.TableLayoutPanel1.Controls.Add(Me.dell_Button, 0, 0)
    Me.TableLayoutPanel1.Location = New System.Drawing.Point(161, 301)
    Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
    Me.TableLayoutPanel1.RowCount = 1
    Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50!))
    Me.TableLayoutPanel1.Size = New System.Drawing.Size(235, 29)
    Me.TableLayoutPanel1.TabIndex = 0
    '
    'Button2
    '
    Me.Button2.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button2.Location = New System.Drawing.Point(3, 3)
    Me.Button2.Name = "Button2"
    Me.Button2.Size = New System.Drawing.Size(84, 23)
    Me.Button2.TabIndex = 1
    Me.Button2.TabStop = False
    Me.Button2.Text = "خروج Enter"
    '
    'dell_Button
    '
    Me.dell_Button.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.dell_Button.Cursor = System.Windows.Forms.Cursors.Hand
    Me.dell_Button.Location = New System.Drawing.Point(95, 3)
    Me.dell_Button.Name = "dell_Button"
    Me.dell_Button.Size = New System.Drawing.Size(136, 23)
    Me.dell_Button.TabIndex = 0
    Me.dell_Button.TabStop = False
    Me.dell_Button.Text = "حذف گروه انتخاب شده F4"
    '
    'DataGridView2
    '
    Me.DataGridView2.AllowUserToAddRows = False
    Me.DataGridView2.AllowUserToDeleteRows = False
    Me.DataGridView2.AllowUserToResizeRows = False
    DataGridViewCellStyle1.BackColor = System.Drawing.Color.PaleTurquoise
    DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
    Me.DataGridView2.AutoGenerateColumns = False
    Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(158, Byte), Integer), CType(CType(199, Byte), Integer), CType(CType(228, Byte), Integer))
    DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
    DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
    Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.NameDataGridViewTextBoxColumn})
    Me.DataGridView2.DataSource = Me.AnbarBindingSource
    Me.DataGridView2.Location = New System.Drawing.Point(8, 38)
    Me.DataGridView2.Name = "DataGridView2"
    Me.DataGridView2.ReadOnly = True
    DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
    DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
    DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    DataGridViewCellStyle3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
    DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
    DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
    DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
    Me.DataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
    DataGridViewCellStyle4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.DataGridView2.RowsDefaultCellStyle = DataGridViewCellStyle4
    Me.DataGridView2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
    Me.DataGridView2.Size = New System.Drawing.Size(389, 260)
    Me.DataGridView2.TabIndex = 525
    Me.DataGridView2.TabStop = False
    '
    'DataSet1
    '
    Me.DataSet1.DataSetName = "DataSet1"
    Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'vahed_box
    '
    Me.vahed_box.Location = New System.Drawing.Point(135, 11)
    Me.vahed_box.MaxLength = 50
    Me.vahed_box.Name = "vahed_box"
    Me.vahed_box.Size = New System.Drawing.Size(216, 21)
    Me.vahed_box.TabIndex = 526
    '
    'Button1
    '
    Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.None
    Me.Button1.BackColor = System.Drawing.Color.Transparent
    Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.Button1.Location = New System.Drawing.Point(8, 6)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(121, 28)
    Me.Button1.TabIndex = 528
    Me.Button1.TabStop = False
    Me.Button1.Text = "افزودن به لیست F2"
    Me.Button1.UseVisualStyleBackColor = False
    '
    'AnbarBindingSource
    '
    Me.AnbarBindingSource.DataMember = "anbar"
    Me.AnbarBindingSource.DataSource = Me.DataSet1
    '
    'AnbarTableAdapter
    '
    Me.AnbarTableAdapter.ClearBeforeFill = True
    '
    'DataGridViewTextBoxColumn1
    '
    Me.DataGridViewTextBoxColumn1.DataPropertyName = "num"
    Me.DataGridViewTextBoxColumn1.HeaderText = "کد گروه"
    Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
    Me.DataGridViewTextBoxColumn1.ReadOnly = True
    Me.DataGridViewTextBoxColumn1.Width = 85
    '
    'NameDataGridViewTextBoxColumn
    '
    Me.NameDataGridViewTextBoxColumn.DataPropertyName = "name"
    Me.NameDataGridViewTextBoxColumn.HeaderText = "نام گروه"
    Me.NameDataGridViewTextBoxColumn.Name = "NameDataGridViewTextBoxColumn"
    Me.NameDataGridViewTextBoxColumn.ReadOnly = True
    Me.NameDataGridViewTextBoxColumn.Width = 250
    '
    'vahed_archive
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.LightSteelBlue
    Me.ClientSize = New System.Drawing.Size(409, 339)
    Me.Controls.Add(Me.Button1)
    Me.Controls.Add(Label14)
    Me.Controls.Add(Me.vahed_box)
    Me.Controls.Add(Me.DataGridView2)
    Me.Controls.Add(Me.TableLayoutPanel1)
    Me.DoubleBuffered = True
    Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.KeyPreview = True
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "vahed_archive"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "تعریف نام گروه"
    Me.TableLayoutPanel1.ResumeLayout(False)
    CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.AnbarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
  Friend WithEvents dell_Button As System.Windows.Forms.Button
  Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
  Friend WithEvents vahed_box As System.Windows.Forms.TextBox
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents DataSet1 As zaltatra.DataSet1
  Friend WithEvents VahedTableAdapter As zaltatra.DataSet1TableAdapters.anbarTableAdapter
  Friend WithEvents NumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents VahedDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Button2 As System.Windows.Forms.Button
  Friend WithEvents AnbarBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents AnbarTableAdapter As zaltatra.DataSet1TableAdapters.anbarTableAdapter
  Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents NameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
