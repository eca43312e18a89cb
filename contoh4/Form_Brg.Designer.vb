<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Brg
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
        Dim Kode_BrgLabel As System.Windows.Forms.Label
        Dim Nama_BrgLabel As System.Windows.Forms.Label
        Dim SatuanLabel As System.Windows.Forms.Label
        Dim HargaLabel As System.Windows.Forms.Label
        Dim StokLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Brg))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PenjualanDataSet = New contoh4.penjualanDataSet()
        Me.T_BrgBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_BrgTableAdapter = New contoh4.penjualanDataSetTableAdapters.T_BrgTableAdapter()
        Me.TableAdapterManager = New contoh4.penjualanDataSetTableAdapters.TableAdapterManager()
        Me.T_BrgBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.T_BrgBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Kode_BrgTextBox = New System.Windows.Forms.TextBox()
        Me.Nama_BrgTextBox = New System.Windows.Forms.TextBox()
        Me.SatuanTextBox = New System.Windows.Forms.TextBox()
        Me.HargaTextBox = New System.Windows.Forms.TextBox()
        Me.StokTextBox = New System.Windows.Forms.TextBox()
        Me.T_BrgDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Kode_BrgLabel = New System.Windows.Forms.Label()
        Nama_BrgLabel = New System.Windows.Forms.Label()
        SatuanLabel = New System.Windows.Forms.Label()
        HargaLabel = New System.Windows.Forms.Label()
        StokLabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PenjualanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_BrgBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_BrgBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T_BrgBindingNavigator.SuspendLayout()
        CType(Me.T_BrgDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(304, 269)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Kode_BrgLabel)
        Me.TabPage1.Controls.Add(Me.Kode_BrgTextBox)
        Me.TabPage1.Controls.Add(Nama_BrgLabel)
        Me.TabPage1.Controls.Add(Me.Nama_BrgTextBox)
        Me.TabPage1.Controls.Add(SatuanLabel)
        Me.TabPage1.Controls.Add(Me.SatuanTextBox)
        Me.TabPage1.Controls.Add(HargaLabel)
        Me.TabPage1.Controls.Add(Me.HargaTextBox)
        Me.TabPage1.Controls.Add(StokLabel)
        Me.TabPage1.Controls.Add(Me.StokTextBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(296, 243)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.T_BrgDataGridView)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(296, 243)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'PenjualanDataSet
        '
        Me.PenjualanDataSet.DataSetName = "penjualanDataSet"
        Me.PenjualanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_BrgBindingSource
        '
        Me.T_BrgBindingSource.DataMember = "T_Brg"
        Me.T_BrgBindingSource.DataSource = Me.PenjualanDataSet
        '
        'T_BrgTableAdapter
        '
        Me.T_BrgTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.T_BrgTableAdapter = Me.T_BrgTableAdapter
        Me.TableAdapterManager.T_PelgTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = contoh4.penjualanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'T_BrgBindingNavigator
        '
        Me.T_BrgBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T_BrgBindingNavigator.BindingSource = Me.T_BrgBindingSource
        Me.T_BrgBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T_BrgBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T_BrgBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T_BrgBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T_BrgBindingNavigatorSaveItem})
        Me.T_BrgBindingNavigator.Location = New System.Drawing.Point(0, 281)
        Me.T_BrgBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T_BrgBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T_BrgBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T_BrgBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T_BrgBindingNavigator.Name = "T_BrgBindingNavigator"
        Me.T_BrgBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T_BrgBindingNavigator.Size = New System.Drawing.Size(328, 25)
        Me.T_BrgBindingNavigator.TabIndex = 1
        Me.T_BrgBindingNavigator.Text = "BindingNavigator1"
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
        'T_BrgBindingNavigatorSaveItem
        '
        Me.T_BrgBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T_BrgBindingNavigatorSaveItem.Image = CType(resources.GetObject("T_BrgBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T_BrgBindingNavigatorSaveItem.Name = "T_BrgBindingNavigatorSaveItem"
        Me.T_BrgBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.T_BrgBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Kode_BrgLabel
        '
        Kode_BrgLabel.AutoSize = True
        Kode_BrgLabel.Location = New System.Drawing.Point(69, 59)
        Kode_BrgLabel.Name = "Kode_BrgLabel"
        Kode_BrgLabel.Size = New System.Drawing.Size(54, 13)
        Kode_BrgLabel.TabIndex = 0
        Kode_BrgLabel.Text = "Kode Brg:"
        '
        'Kode_BrgTextBox
        '
        Me.Kode_BrgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T_BrgBindingSource, "Kode_Brg", True))
        Me.Kode_BrgTextBox.Location = New System.Drawing.Point(132, 56)
        Me.Kode_BrgTextBox.Name = "Kode_BrgTextBox"
        Me.Kode_BrgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Kode_BrgTextBox.TabIndex = 1
        '
        'Nama_BrgLabel
        '
        Nama_BrgLabel.AutoSize = True
        Nama_BrgLabel.Location = New System.Drawing.Point(69, 85)
        Nama_BrgLabel.Name = "Nama_BrgLabel"
        Nama_BrgLabel.Size = New System.Drawing.Size(57, 13)
        Nama_BrgLabel.TabIndex = 2
        Nama_BrgLabel.Text = "Nama Brg:"
        '
        'Nama_BrgTextBox
        '
        Me.Nama_BrgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T_BrgBindingSource, "Nama_Brg", True))
        Me.Nama_BrgTextBox.Location = New System.Drawing.Point(132, 82)
        Me.Nama_BrgTextBox.Name = "Nama_BrgTextBox"
        Me.Nama_BrgTextBox.Size = New System.Drawing.Size(100, 20)
        Me.Nama_BrgTextBox.TabIndex = 3
        '
        'SatuanLabel
        '
        SatuanLabel.AutoSize = True
        SatuanLabel.Location = New System.Drawing.Point(69, 111)
        SatuanLabel.Name = "SatuanLabel"
        SatuanLabel.Size = New System.Drawing.Size(44, 13)
        SatuanLabel.TabIndex = 4
        SatuanLabel.Text = "Satuan:"
        '
        'SatuanTextBox
        '
        Me.SatuanTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T_BrgBindingSource, "Satuan", True))
        Me.SatuanTextBox.Location = New System.Drawing.Point(132, 108)
        Me.SatuanTextBox.Name = "SatuanTextBox"
        Me.SatuanTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SatuanTextBox.TabIndex = 5
        '
        'HargaLabel
        '
        HargaLabel.AutoSize = True
        HargaLabel.Location = New System.Drawing.Point(69, 137)
        HargaLabel.Name = "HargaLabel"
        HargaLabel.Size = New System.Drawing.Size(39, 13)
        HargaLabel.TabIndex = 6
        HargaLabel.Text = "Harga:"
        '
        'HargaTextBox
        '
        Me.HargaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T_BrgBindingSource, "Harga", True))
        Me.HargaTextBox.Location = New System.Drawing.Point(132, 134)
        Me.HargaTextBox.Name = "HargaTextBox"
        Me.HargaTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HargaTextBox.TabIndex = 7
        '
        'StokLabel
        '
        StokLabel.AutoSize = True
        StokLabel.Location = New System.Drawing.Point(69, 163)
        StokLabel.Name = "StokLabel"
        StokLabel.Size = New System.Drawing.Size(32, 13)
        StokLabel.TabIndex = 8
        StokLabel.Text = "Stok:"
        '
        'StokTextBox
        '
        Me.StokTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T_BrgBindingSource, "Stok", True))
        Me.StokTextBox.Location = New System.Drawing.Point(132, 160)
        Me.StokTextBox.Name = "StokTextBox"
        Me.StokTextBox.Size = New System.Drawing.Size(100, 20)
        Me.StokTextBox.TabIndex = 9
        '
        'T_BrgDataGridView
        '
        Me.T_BrgDataGridView.AllowUserToAddRows = False
        Me.T_BrgDataGridView.AutoGenerateColumns = False
        Me.T_BrgDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.T_BrgDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.T_BrgDataGridView.DataSource = Me.T_BrgBindingSource
        Me.T_BrgDataGridView.Location = New System.Drawing.Point(10, 21)
        Me.T_BrgDataGridView.Name = "T_BrgDataGridView"
        Me.T_BrgDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.T_BrgDataGridView.TabIndex = 0
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Kode_Brg"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Kode_Brg"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Nama_Brg"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Nama_Brg"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Satuan"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Satuan"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "Harga"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Harga"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Stok"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Stok"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Form_Brg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(328, 306)
        Me.Controls.Add(Me.T_BrgBindingNavigator)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "Form_Brg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Form Data Barang"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.PenjualanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_BrgBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_BrgBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T_BrgBindingNavigator.ResumeLayout(False)
        Me.T_BrgBindingNavigator.PerformLayout()
        CType(Me.T_BrgDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents PenjualanDataSet As contoh4.penjualanDataSet
    Friend WithEvents T_BrgBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_BrgTableAdapter As contoh4.penjualanDataSetTableAdapters.T_BrgTableAdapter
    Friend WithEvents TableAdapterManager As contoh4.penjualanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents T_BrgBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents T_BrgBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Kode_BrgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nama_BrgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SatuanTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HargaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StokTextBox As System.Windows.Forms.TextBox
    Friend WithEvents T_BrgDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
