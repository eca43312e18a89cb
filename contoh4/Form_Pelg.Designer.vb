<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Pelg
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
        Dim Kode_PelgLabel As System.Windows.Forms.Label
        Dim Nama_PelgLabel As System.Windows.Forms.Label
        Dim Alamat_PelgLabel As System.Windows.Forms.Label
        Dim Kota_PelgLabel As System.Windows.Forms.Label
        Dim Telp_PelgLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Pelg))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PenjualanDataSet = New contoh4.penjualanDataSet()
        Me.T_PelgBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.T_PelgTableAdapter = New contoh4.penjualanDataSetTableAdapters.T_PelgTableAdapter()
        Me.TableAdapterManager = New contoh4.penjualanDataSetTableAdapters.TableAdapterManager()
        Me.T_PelgBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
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
        Me.T_PelgBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.Kode_PelgTextBox = New System.Windows.Forms.TextBox()
        Me.Nama_PelgTextBox = New System.Windows.Forms.TextBox()
        Me.Alamat_PelgTextBox = New System.Windows.Forms.TextBox()
        Me.Kota_PelgTextBox = New System.Windows.Forms.TextBox()
        Me.Telp_PelgTextBox = New System.Windows.Forms.TextBox()
        Kode_PelgLabel = New System.Windows.Forms.Label()
        Nama_PelgLabel = New System.Windows.Forms.Label()
        Alamat_PelgLabel = New System.Windows.Forms.Label()
        Kota_PelgLabel = New System.Windows.Forms.Label()
        Telp_PelgLabel = New System.Windows.Forms.Label()
        CType(Me.PenjualanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_PelgBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.T_PelgBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.T_PelgBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(268, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data Pelanggan"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PenjualanDataSet
        '
        Me.PenjualanDataSet.DataSetName = "penjualanDataSet"
        Me.PenjualanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'T_PelgBindingSource
        '
        Me.T_PelgBindingSource.DataMember = "T_Pelg"
        Me.T_PelgBindingSource.DataSource = Me.PenjualanDataSet
        '
        'T_PelgTableAdapter
        '
        Me.T_PelgTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.T_PelgTableAdapter = Me.T_PelgTableAdapter
        Me.TableAdapterManager.UpdateOrder = contoh4.penjualanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'T_PelgBindingNavigator
        '
        Me.T_PelgBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.T_PelgBindingNavigator.BindingSource = Me.T_PelgBindingSource
        Me.T_PelgBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.T_PelgBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.T_PelgBindingNavigator.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.T_PelgBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.T_PelgBindingNavigatorSaveItem})
        Me.T_PelgBindingNavigator.Location = New System.Drawing.Point(0, 228)
        Me.T_PelgBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.T_PelgBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.T_PelgBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.T_PelgBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.T_PelgBindingNavigator.Name = "T_PelgBindingNavigator"
        Me.T_PelgBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.T_PelgBindingNavigator.Size = New System.Drawing.Size(300, 25)
        Me.T_PelgBindingNavigator.TabIndex = 1
        Me.T_PelgBindingNavigator.Text = "BindingNavigator1"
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
        'T_PelgBindingNavigatorSaveItem
        '
        Me.T_PelgBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.T_PelgBindingNavigatorSaveItem.Image = CType(resources.GetObject("T_PelgBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.T_PelgBindingNavigatorSaveItem.Name = "T_PelgBindingNavigatorSaveItem"
        Me.T_PelgBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 23)
        Me.T_PelgBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Kode_PelgLabel
        '
        Kode_PelgLabel.AutoSize = True
        Kode_PelgLabel.Location = New System.Drawing.Point(12, 72)
        Kode_PelgLabel.Name = "Kode_PelgLabel"
        Kode_PelgLabel.Size = New System.Drawing.Size(92, 13)
        Kode_PelgLabel.TabIndex = 2
        Kode_PelgLabel.Text = "Kode Pelanggan :"
        '
        'Kode_PelgTextBox
        '
        Me.Kode_PelgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T_PelgBindingSource, "Kode_Pelg", True))
        Me.Kode_PelgTextBox.Location = New System.Drawing.Point(104, 69)
        Me.Kode_PelgTextBox.Name = "Kode_PelgTextBox"
        Me.Kode_PelgTextBox.Size = New System.Drawing.Size(76, 20)
        Me.Kode_PelgTextBox.TabIndex = 3
        '
        'Nama_PelgLabel
        '
        Nama_PelgLabel.AutoSize = True
        Nama_PelgLabel.Location = New System.Drawing.Point(12, 98)
        Nama_PelgLabel.Name = "Nama_PelgLabel"
        Nama_PelgLabel.Size = New System.Drawing.Size(41, 13)
        Nama_PelgLabel.TabIndex = 4
        Nama_PelgLabel.Text = "Nama :"
        '
        'Nama_PelgTextBox
        '
        Me.Nama_PelgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T_PelgBindingSource, "Nama_Pelg", True))
        Me.Nama_PelgTextBox.Location = New System.Drawing.Point(104, 95)
        Me.Nama_PelgTextBox.Name = "Nama_PelgTextBox"
        Me.Nama_PelgTextBox.Size = New System.Drawing.Size(176, 20)
        Me.Nama_PelgTextBox.TabIndex = 5
        '
        'Alamat_PelgLabel
        '
        Alamat_PelgLabel.AutoSize = True
        Alamat_PelgLabel.Location = New System.Drawing.Point(12, 124)
        Alamat_PelgLabel.Name = "Alamat_PelgLabel"
        Alamat_PelgLabel.Size = New System.Drawing.Size(45, 13)
        Alamat_PelgLabel.TabIndex = 6
        Alamat_PelgLabel.Text = "Alamat :"
        '
        'Alamat_PelgTextBox
        '
        Me.Alamat_PelgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T_PelgBindingSource, "Alamat_Pelg", True))
        Me.Alamat_PelgTextBox.Location = New System.Drawing.Point(104, 121)
        Me.Alamat_PelgTextBox.Name = "Alamat_PelgTextBox"
        Me.Alamat_PelgTextBox.Size = New System.Drawing.Size(176, 20)
        Me.Alamat_PelgTextBox.TabIndex = 7
        '
        'Kota_PelgLabel
        '
        Kota_PelgLabel.AutoSize = True
        Kota_PelgLabel.Location = New System.Drawing.Point(12, 150)
        Kota_PelgLabel.Name = "Kota_PelgLabel"
        Kota_PelgLabel.Size = New System.Drawing.Size(35, 13)
        Kota_PelgLabel.TabIndex = 8
        Kota_PelgLabel.Text = "Kota :"
        '
        'Kota_PelgTextBox
        '
        Me.Kota_PelgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T_PelgBindingSource, "Kota_Pelg", True))
        Me.Kota_PelgTextBox.Location = New System.Drawing.Point(104, 147)
        Me.Kota_PelgTextBox.Name = "Kota_PelgTextBox"
        Me.Kota_PelgTextBox.Size = New System.Drawing.Size(115, 20)
        Me.Kota_PelgTextBox.TabIndex = 9
        '
        'Telp_PelgLabel
        '
        Telp_PelgLabel.AutoSize = True
        Telp_PelgLabel.Location = New System.Drawing.Point(12, 176)
        Telp_PelgLabel.Name = "Telp_PelgLabel"
        Telp_PelgLabel.Size = New System.Drawing.Size(34, 13)
        Telp_PelgLabel.TabIndex = 10
        Telp_PelgLabel.Text = "Telp :"
        '
        'Telp_PelgTextBox
        '
        Me.Telp_PelgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.T_PelgBindingSource, "Telp_Pelg", True))
        Me.Telp_PelgTextBox.Location = New System.Drawing.Point(104, 173)
        Me.Telp_PelgTextBox.Name = "Telp_PelgTextBox"
        Me.Telp_PelgTextBox.Size = New System.Drawing.Size(115, 20)
        Me.Telp_PelgTextBox.TabIndex = 11
        '
        'Form_Pelg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 253)
        Me.Controls.Add(Kode_PelgLabel)
        Me.Controls.Add(Me.Kode_PelgTextBox)
        Me.Controls.Add(Nama_PelgLabel)
        Me.Controls.Add(Me.Nama_PelgTextBox)
        Me.Controls.Add(Alamat_PelgLabel)
        Me.Controls.Add(Me.Alamat_PelgTextBox)
        Me.Controls.Add(Kota_PelgLabel)
        Me.Controls.Add(Me.Kota_PelgTextBox)
        Me.Controls.Add(Telp_PelgLabel)
        Me.Controls.Add(Me.Telp_PelgTextBox)
        Me.Controls.Add(Me.T_PelgBindingNavigator)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form_Pelg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PT ABC Bandung"
        CType(Me.PenjualanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_PelgBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.T_PelgBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.T_PelgBindingNavigator.ResumeLayout(False)
        Me.T_PelgBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PenjualanDataSet As contoh4.penjualanDataSet
    Friend WithEvents T_PelgBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents T_PelgTableAdapter As contoh4.penjualanDataSetTableAdapters.T_PelgTableAdapter
    Friend WithEvents TableAdapterManager As contoh4.penjualanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents T_PelgBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents T_PelgBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents Kode_PelgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Nama_PelgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Alamat_PelgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Kota_PelgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Telp_PelgTextBox As System.Windows.Forms.TextBox
End Class
