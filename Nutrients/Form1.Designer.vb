<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim Energ_KcalLabel As System.Windows.Forms.Label
        Dim CarbohydrtLabel As System.Windows.Forms.Label
        Dim Fiber_TDLabel As System.Windows.Forms.Label
        Dim FA_SatLabel As System.Windows.Forms.Label
        Dim FA_MonoLabel As System.Windows.Forms.Label
        Dim FA_PolyLabel As System.Windows.Forms.Label
        Dim CholestrlLabel As System.Windows.Forms.Label
        Dim GmWt_1Label As System.Windows.Forms.Label
        Dim GmWt_Desc1Label As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Sr23DataSet = New Nutrients.sr23DataSet()
        Me.ABBREVBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ABBREVTableAdapter = New Nutrients.sr23DataSetTableAdapters.ABBREVTableAdapter()
        Me.TableAdapterManager = New Nutrients.sr23DataSetTableAdapters.TableAdapterManager()
        Me.Sr23DataSetBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnBreakfast = New System.Windows.Forms.Button()
        Me.btnLunch = New System.Windows.Forms.Button()
        Me.btnDinner = New System.Windows.Forms.Button()
        Me.btnSnack = New System.Windows.Forms.Button()
        Me.Energ_KcalTextBox = New System.Windows.Forms.TextBox()
        Me.CarbohydrtTextBox = New System.Windows.Forms.TextBox()
        Me.Fiber_TDTextBox = New System.Windows.Forms.TextBox()
        Me.FA_SatTextBox = New System.Windows.Forms.TextBox()
        Me.FA_MonoTextBox = New System.Windows.Forms.TextBox()
        Me.FA_PolyTextBox = New System.Windows.Forms.TextBox()
        Me.CholestrlTextBox = New System.Windows.Forms.TextBox()
        Me.GmWt_1TextBox = New System.Windows.Forms.TextBox()
        Me.GmWt_Desc1TextBox = New System.Windows.Forms.TextBox()
        Me.txtChangeWt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBreakfast = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtLunch = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtDinner = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtSnack = New System.Windows.Forms.TextBox()
        Me.cmbDescription = New System.Windows.Forms.ComboBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveFD = New System.Windows.Forms.SaveFileDialog()
        Me.btnChangeWt = New System.Windows.Forms.Button()
        Me.txtDate = New System.Windows.Forms.TextBox()
        Me.ABBREVBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ABBREVBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Energ_KcalLabel = New System.Windows.Forms.Label()
        CarbohydrtLabel = New System.Windows.Forms.Label()
        Fiber_TDLabel = New System.Windows.Forms.Label()
        FA_SatLabel = New System.Windows.Forms.Label()
        FA_MonoLabel = New System.Windows.Forms.Label()
        FA_PolyLabel = New System.Windows.Forms.Label()
        CholestrlLabel = New System.Windows.Forms.Label()
        GmWt_1Label = New System.Windows.Forms.Label()
        GmWt_Desc1Label = New System.Windows.Forms.Label()
        CType(Me.Sr23DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ABBREVBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Sr23DataSetBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.ABBREVBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ABBREVBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'Energ_KcalLabel
        '
        Energ_KcalLabel.AutoSize = True
        Energ_KcalLabel.Location = New System.Drawing.Point(852, 99)
        Energ_KcalLabel.Name = "Energ_KcalLabel"
        Energ_KcalLabel.Size = New System.Drawing.Size(81, 17)
        Energ_KcalLabel.TabIndex = 17
        Energ_KcalLabel.Text = "Energ Kcal:"
        '
        'CarbohydrtLabel
        '
        CarbohydrtLabel.AutoSize = True
        CarbohydrtLabel.Location = New System.Drawing.Point(852, 127)
        CarbohydrtLabel.Name = "CarbohydrtLabel"
        CarbohydrtLabel.Size = New System.Drawing.Size(82, 17)
        CarbohydrtLabel.TabIndex = 19
        CarbohydrtLabel.Text = "Carbohydrt:"
        '
        'Fiber_TDLabel
        '
        Fiber_TDLabel.AutoSize = True
        Fiber_TDLabel.Location = New System.Drawing.Point(852, 155)
        Fiber_TDLabel.Name = "Fiber_TDLabel"
        Fiber_TDLabel.Size = New System.Drawing.Size(67, 17)
        Fiber_TDLabel.TabIndex = 21
        Fiber_TDLabel.Text = "Fiber TD:"
        '
        'FA_SatLabel
        '
        FA_SatLabel.AutoSize = True
        FA_SatLabel.Location = New System.Drawing.Point(852, 182)
        FA_SatLabel.Name = "FA_SatLabel"
        FA_SatLabel.Size = New System.Drawing.Size(54, 17)
        FA_SatLabel.TabIndex = 23
        FA_SatLabel.Text = "FA Sat:"
        '
        'FA_MonoLabel
        '
        FA_MonoLabel.AutoSize = True
        FA_MonoLabel.Location = New System.Drawing.Point(852, 210)
        FA_MonoLabel.Name = "FA_MonoLabel"
        FA_MonoLabel.Size = New System.Drawing.Size(68, 17)
        FA_MonoLabel.TabIndex = 25
        FA_MonoLabel.Text = "FA Mono:"
        '
        'FA_PolyLabel
        '
        FA_PolyLabel.AutoSize = True
        FA_PolyLabel.Location = New System.Drawing.Point(852, 238)
        FA_PolyLabel.Name = "FA_PolyLabel"
        FA_PolyLabel.Size = New System.Drawing.Size(60, 17)
        FA_PolyLabel.TabIndex = 27
        FA_PolyLabel.Text = "FA Poly:"
        '
        'CholestrlLabel
        '
        CholestrlLabel.AutoSize = True
        CholestrlLabel.Location = New System.Drawing.Point(852, 266)
        CholestrlLabel.Name = "CholestrlLabel"
        CholestrlLabel.Size = New System.Drawing.Size(67, 17)
        CholestrlLabel.TabIndex = 29
        CholestrlLabel.Text = "Cholestrl:"
        '
        'GmWt_1Label
        '
        GmWt_1Label.AutoSize = True
        GmWt_1Label.Location = New System.Drawing.Point(853, 73)
        GmWt_1Label.Name = "GmWt_1Label"
        GmWt_1Label.Size = New System.Drawing.Size(55, 17)
        GmWt_1Label.TabIndex = 31
        GmWt_1Label.Text = "Gm Wt:"
        '
        'GmWt_Desc1Label
        '
        GmWt_Desc1Label.AutoSize = True
        GmWt_Desc1Label.Location = New System.Drawing.Point(536, 96)
        GmWt_Desc1Label.Name = "GmWt_Desc1Label"
        GmWt_Desc1Label.Size = New System.Drawing.Size(130, 17)
        GmWt_Desc1Label.TabIndex = 33
        GmWt_Desc1Label.Text = "Gm Wt Description:"
        '
        'Sr23DataSet
        '
        Me.Sr23DataSet.DataSetName = "sr23DataSet"
        Me.Sr23DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ABBREVBindingSource
        '
        Me.ABBREVBindingSource.DataMember = "ABBREV"
        Me.ABBREVBindingSource.DataSource = Me.Sr23DataSet
        '
        'ABBREVTableAdapter
        '
        Me.ABBREVTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.ABBREVTableAdapter = Me.ABBREVTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = Nutrients.sr23DataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Sr23DataSetBindingSource
        '
        Me.Sr23DataSetBindingSource.DataSource = Me.Sr23DataSet
        Me.Sr23DataSetBindingSource.Position = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(89, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(109, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select food item"
        '
        'btnBreakfast
        '
        Me.btnBreakfast.Location = New System.Drawing.Point(536, 235)
        Me.btnBreakfast.Name = "btnBreakfast"
        Me.btnBreakfast.Size = New System.Drawing.Size(107, 23)
        Me.btnBreakfast.TabIndex = 7
        Me.btnBreakfast.Text = "Add Breakfast"
        Me.btnBreakfast.UseVisualStyleBackColor = True
        Me.btnBreakfast.Visible = False
        '
        'btnLunch
        '
        Me.btnLunch.Location = New System.Drawing.Point(650, 235)
        Me.btnLunch.Name = "btnLunch"
        Me.btnLunch.Size = New System.Drawing.Size(107, 23)
        Me.btnLunch.TabIndex = 11
        Me.btnLunch.Text = "Add Lunch"
        Me.btnLunch.UseVisualStyleBackColor = True
        Me.btnLunch.Visible = False
        '
        'btnDinner
        '
        Me.btnDinner.Location = New System.Drawing.Point(536, 264)
        Me.btnDinner.Name = "btnDinner"
        Me.btnDinner.Size = New System.Drawing.Size(107, 23)
        Me.btnDinner.TabIndex = 12
        Me.btnDinner.Text = "Add Dinner"
        Me.btnDinner.UseVisualStyleBackColor = True
        Me.btnDinner.Visible = False
        '
        'btnSnack
        '
        Me.btnSnack.Location = New System.Drawing.Point(649, 264)
        Me.btnSnack.Name = "btnSnack"
        Me.btnSnack.Size = New System.Drawing.Size(107, 23)
        Me.btnSnack.TabIndex = 13
        Me.btnSnack.Text = "Add Snacks"
        Me.btnSnack.UseVisualStyleBackColor = True
        Me.btnSnack.Visible = False
        '
        'Energ_KcalTextBox
        '
        Me.Energ_KcalTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ABBREVBindingSource, "Energ_Kcal", True))
        Me.Energ_KcalTextBox.Location = New System.Drawing.Point(957, 96)
        Me.Energ_KcalTextBox.Name = "Energ_KcalTextBox"
        Me.Energ_KcalTextBox.Size = New System.Drawing.Size(100, 22)
        Me.Energ_KcalTextBox.TabIndex = 18
        '
        'CarbohydrtTextBox
        '
        Me.CarbohydrtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ABBREVBindingSource, "Carbohydrt", True))
        Me.CarbohydrtTextBox.Location = New System.Drawing.Point(957, 124)
        Me.CarbohydrtTextBox.Name = "CarbohydrtTextBox"
        Me.CarbohydrtTextBox.Size = New System.Drawing.Size(100, 22)
        Me.CarbohydrtTextBox.TabIndex = 20
        '
        'Fiber_TDTextBox
        '
        Me.Fiber_TDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ABBREVBindingSource, "Fiber_TD", True))
        Me.Fiber_TDTextBox.Location = New System.Drawing.Point(957, 152)
        Me.Fiber_TDTextBox.Name = "Fiber_TDTextBox"
        Me.Fiber_TDTextBox.Size = New System.Drawing.Size(100, 22)
        Me.Fiber_TDTextBox.TabIndex = 22
        '
        'FA_SatTextBox
        '
        Me.FA_SatTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ABBREVBindingSource, "FA_Sat", True))
        Me.FA_SatTextBox.Location = New System.Drawing.Point(957, 179)
        Me.FA_SatTextBox.Name = "FA_SatTextBox"
        Me.FA_SatTextBox.Size = New System.Drawing.Size(100, 22)
        Me.FA_SatTextBox.TabIndex = 24
        '
        'FA_MonoTextBox
        '
        Me.FA_MonoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ABBREVBindingSource, "FA_Mono", True))
        Me.FA_MonoTextBox.Location = New System.Drawing.Point(957, 207)
        Me.FA_MonoTextBox.Name = "FA_MonoTextBox"
        Me.FA_MonoTextBox.Size = New System.Drawing.Size(100, 22)
        Me.FA_MonoTextBox.TabIndex = 26
        '
        'FA_PolyTextBox
        '
        Me.FA_PolyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ABBREVBindingSource, "FA_Poly", True))
        Me.FA_PolyTextBox.Location = New System.Drawing.Point(957, 235)
        Me.FA_PolyTextBox.Name = "FA_PolyTextBox"
        Me.FA_PolyTextBox.Size = New System.Drawing.Size(100, 22)
        Me.FA_PolyTextBox.TabIndex = 28
        '
        'CholestrlTextBox
        '
        Me.CholestrlTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ABBREVBindingSource, "Cholestrl", True))
        Me.CholestrlTextBox.Location = New System.Drawing.Point(957, 263)
        Me.CholestrlTextBox.Name = "CholestrlTextBox"
        Me.CholestrlTextBox.Size = New System.Drawing.Size(100, 22)
        Me.CholestrlTextBox.TabIndex = 30
        '
        'GmWt_1TextBox
        '
        Me.GmWt_1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ABBREVBindingSource, "GmWt_1", True))
        Me.GmWt_1TextBox.Location = New System.Drawing.Point(957, 68)
        Me.GmWt_1TextBox.Name = "GmWt_1TextBox"
        Me.GmWt_1TextBox.Size = New System.Drawing.Size(100, 22)
        Me.GmWt_1TextBox.TabIndex = 32
        '
        'GmWt_Desc1TextBox
        '
        Me.GmWt_Desc1TextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ABBREVBindingSource, "GmWt_Desc1", True))
        Me.GmWt_Desc1TextBox.Location = New System.Drawing.Point(536, 124)
        Me.GmWt_Desc1TextBox.Name = "GmWt_Desc1TextBox"
        Me.GmWt_Desc1TextBox.Size = New System.Drawing.Size(158, 22)
        Me.GmWt_Desc1TextBox.TabIndex = 34
        '
        'txtChangeWt
        '
        Me.txtChangeWt.Location = New System.Drawing.Point(535, 193)
        Me.txtChangeWt.Name = "txtChangeWt"
        Me.txtChangeWt.Size = New System.Drawing.Size(100, 22)
        Me.txtChangeWt.TabIndex = 39
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(533, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(169, 17)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Enter a fraction of Weight"
        '
        'txtBreakfast
        '
        Me.txtBreakfast.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtBreakfast.Location = New System.Drawing.Point(536, 322)
        Me.txtBreakfast.Multiline = True
        Me.txtBreakfast.Name = "txtBreakfast"
        Me.txtBreakfast.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtBreakfast.Size = New System.Drawing.Size(289, 199)
        Me.txtBreakfast.TabIndex = 0
        Me.txtBreakfast.WordWrap = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(533, 302)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(68, 17)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "Breakfast"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(840, 302)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(47, 17)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Lunch"
        '
        'txtLunch
        '
        Me.txtLunch.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtLunch.Location = New System.Drawing.Point(843, 322)
        Me.txtLunch.Multiline = True
        Me.txtLunch.Name = "txtLunch"
        Me.txtLunch.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtLunch.Size = New System.Drawing.Size(289, 199)
        Me.txtLunch.TabIndex = 43
        Me.txtLunch.WordWrap = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(532, 524)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 17)
        Me.Label5.TabIndex = 46
        Me.Label5.Text = "Dinner"
        '
        'txtDinner
        '
        Me.txtDinner.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtDinner.Location = New System.Drawing.Point(536, 553)
        Me.txtDinner.Multiline = True
        Me.txtDinner.Name = "txtDinner"
        Me.txtDinner.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtDinner.Size = New System.Drawing.Size(289, 199)
        Me.txtDinner.TabIndex = 45
        Me.txtDinner.WordWrap = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(840, 533)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 17)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Snack"
        '
        'txtSnack
        '
        Me.txtSnack.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.txtSnack.Location = New System.Drawing.Point(843, 553)
        Me.txtSnack.Multiline = True
        Me.txtSnack.Name = "txtSnack"
        Me.txtSnack.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.txtSnack.Size = New System.Drawing.Size(289, 199)
        Me.txtSnack.TabIndex = 47
        Me.txtSnack.WordWrap = False
        '
        'cmbDescription
        '
        Me.cmbDescription.DataSource = Me.ABBREVBindingSource
        Me.cmbDescription.DisplayMember = "Shrt_Desc"
        Me.cmbDescription.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cmbDescription.FormattingEnabled = True
        Me.cmbDescription.Location = New System.Drawing.Point(1, 139)
        Me.cmbDescription.Name = "cmbDescription"
        Me.cmbDescription.Size = New System.Drawing.Size(525, 409)
        Me.cmbDescription.TabIndex = 49
        Me.cmbDescription.ValueMember = "NDB_No"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1180, 28)
        Me.MenuStrip1.TabIndex = 50
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SaveToolStripMenuItem1})
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(44, 24)
        Me.SaveToolStripMenuItem.Text = "File"
        '
        'SaveToolStripMenuItem1
        '
        Me.SaveToolStripMenuItem1.Name = "SaveToolStripMenuItem1"
        Me.SaveToolStripMenuItem1.Size = New System.Drawing.Size(109, 24)
        Me.SaveToolStripMenuItem1.Text = "Save"
        '
        'btnChangeWt
        '
        Me.btnChangeWt.Location = New System.Drawing.Point(650, 193)
        Me.btnChangeWt.Name = "btnChangeWt"
        Me.btnChangeWt.Size = New System.Drawing.Size(119, 23)
        Me.btnChangeWt.TabIndex = 51
        Me.btnChangeWt.Text = "ChangeWeight"
        Me.btnChangeWt.UseVisualStyleBackColor = True
        '
        'txtDate
        '
        Me.txtDate.Location = New System.Drawing.Point(1, 66)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(100, 22)
        Me.txtDate.TabIndex = 52
        '
        'ABBREVBindingNavigator
        '
        Me.ABBREVBindingNavigator.AddNewItem = Nothing
        Me.ABBREVBindingNavigator.BindingSource = Me.ABBREVBindingSource
        Me.ABBREVBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.ABBREVBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.ABBREVBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorDeleteItem, Me.ABBREVBindingNavigatorSaveItem})
        Me.ABBREVBindingNavigator.Location = New System.Drawing.Point(0, 28)
        Me.ABBREVBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.ABBREVBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.ABBREVBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.ABBREVBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.ABBREVBindingNavigator.Name = "ABBREVBindingNavigator"
        Me.ABBREVBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.ABBREVBindingNavigator.Size = New System.Drawing.Size(1180, 27)
        Me.ABBREVBindingNavigator.TabIndex = 53
        Me.ABBREVBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(45, 24)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'ABBREVBindingNavigatorSaveItem
        '
        Me.ABBREVBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ABBREVBindingNavigatorSaveItem.Image = CType(resources.GetObject("ABBREVBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.ABBREVBindingNavigatorSaveItem.Name = "ABBREVBindingNavigatorSaveItem"
        Me.ABBREVBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 24)
        Me.ABBREVBindingNavigatorSaveItem.Text = "Save Data"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1180, 766)
        Me.Controls.Add(Me.ABBREVBindingNavigator)
        Me.Controls.Add(Me.txtDate)
        Me.Controls.Add(Me.btnChangeWt)
        Me.Controls.Add(Me.cmbDescription)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtSnack)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtDinner)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtLunch)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtBreakfast)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtChangeWt)
        Me.Controls.Add(Energ_KcalLabel)
        Me.Controls.Add(Me.Energ_KcalTextBox)
        Me.Controls.Add(CarbohydrtLabel)
        Me.Controls.Add(Me.CarbohydrtTextBox)
        Me.Controls.Add(Fiber_TDLabel)
        Me.Controls.Add(Me.Fiber_TDTextBox)
        Me.Controls.Add(FA_SatLabel)
        Me.Controls.Add(Me.FA_SatTextBox)
        Me.Controls.Add(FA_MonoLabel)
        Me.Controls.Add(Me.FA_MonoTextBox)
        Me.Controls.Add(FA_PolyLabel)
        Me.Controls.Add(Me.FA_PolyTextBox)
        Me.Controls.Add(CholestrlLabel)
        Me.Controls.Add(Me.CholestrlTextBox)
        Me.Controls.Add(GmWt_1Label)
        Me.Controls.Add(Me.GmWt_1TextBox)
        Me.Controls.Add(GmWt_Desc1Label)
        Me.Controls.Add(Me.GmWt_Desc1TextBox)
        Me.Controls.Add(Me.btnSnack)
        Me.Controls.Add(Me.btnDinner)
        Me.Controls.Add(Me.btnLunch)
        Me.Controls.Add(Me.btnBreakfast)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Nutrient Log"
        CType(Me.Sr23DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ABBREVBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ABBREVBindingSource.Sort = "Shrt_Desc"
        CType(Me.Sr23DataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.ABBREVBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ABBREVBindingNavigator.ResumeLayout(False)
        Me.ABBREVBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Sr23DataSet As Nutrients.sr23DataSet
    Friend WithEvents ABBREVBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ABBREVTableAdapter As Nutrients.sr23DataSetTableAdapters.ABBREVTableAdapter
    Friend WithEvents TableAdapterManager As Nutrients.sr23DataSetTableAdapters.TableAdapterManager
    Friend WithEvents Sr23DataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnBreakfast As System.Windows.Forms.Button
    Friend WithEvents btnLunch As System.Windows.Forms.Button
    Friend WithEvents btnDinner As System.Windows.Forms.Button
    Friend WithEvents btnSnack As System.Windows.Forms.Button
    Friend WithEvents Energ_KcalTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CarbohydrtTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fiber_TDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FA_SatTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FA_MonoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FA_PolyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CholestrlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GmWt_1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents GmWt_Desc1TextBox As System.Windows.Forms.TextBox
    Friend WithEvents txtChangeWt As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtBreakfast As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtLunch As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtDinner As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtSnack As System.Windows.Forms.TextBox
    Friend WithEvents cmbDescription As System.Windows.Forms.ComboBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveFD As System.Windows.Forms.SaveFileDialog
    Friend WithEvents SaveToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnChangeWt As System.Windows.Forms.Button
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents ABBREVBindingNavigator As System.Windows.Forms.BindingNavigator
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
    Friend WithEvents ABBREVBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton

End Class
