<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmShowFormula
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmShowFormula))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmbSerie = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbUnit = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbNo = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbGroup = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cmbBase = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.cmdShow = New System.Windows.Forms.Button()
        Me.txtAmount = New DevExpress.XtraEditors.TextEdit()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.cmdPrint = New System.Windows.Forms.Button()
        Me.grRecipe = New DevExpress.XtraGrid.GridControl()
        Me.DataSet = New System.Data.DataSet()
        Me.dsRecipe = New System.Data.DataTable()
        Me.DataColumn3 = New System.Data.DataColumn()
        Me.DataColumn4 = New System.Data.DataColumn()
        Me.DataColumn10 = New System.Data.DataColumn()
        Me.DataColumn11 = New System.Data.DataColumn()
        Me.DataColumn1 = New System.Data.DataColumn()
        Me.vvRecipe = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPaintCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPaintName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKgs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.cmbSerie.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBase.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.grRecipe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsRecipe, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.vvRecipe, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 1, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 5
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(934, 426)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TableLayoutPanel1.SetColumnSpan(Me.Label2, 2)
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0, 0, 0, 6)
        Me.Label2.Name = "Label2"
        Me.TableLayoutPanel1.SetRowSpan(Me.Label2, 2)
        Me.Label2.Size = New System.Drawing.Size(929, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Show Formula"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 8
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 120.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 80.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 110.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.cmbSerie, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cmbUnit, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cmbNo, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cmbGroup, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.cmbBase, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdClose, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.cmdShow, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.txtAmount, 4, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(5, 30)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(924, 50)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'cmbSerie
        '
        Me.cmbSerie.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbSerie.EnterMoveNextControl = True
        Me.cmbSerie.Location = New System.Drawing.Point(121, 26)
        Me.cmbSerie.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbSerie.Name = "cmbSerie"
        Me.cmbSerie.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.cmbSerie.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbSerie.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbSerie.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbSerie.Properties.PopupSizeable = True
        Me.cmbSerie.Size = New System.Drawing.Size(118, 20)
        Me.cmbSerie.TabIndex = 1
        Me.cmbSerie.Tag = "501"
        '
        'cmbUnit
        '
        Me.cmbUnit.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbUnit.EnterMoveNextControl = True
        Me.cmbUnit.Location = New System.Drawing.Point(521, 26)
        Me.cmbUnit.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbUnit.Name = "cmbUnit"
        Me.cmbUnit.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.cmbUnit.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbUnit.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbUnit.Properties.PopupSizeable = True
        Me.cmbUnit.Size = New System.Drawing.Size(78, 20)
        Me.cmbUnit.TabIndex = 5
        Me.cmbUnit.Tag = "501"
        '
        'cmbNo
        '
        Me.cmbNo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbNo.EnterMoveNextControl = True
        Me.cmbNo.Location = New System.Drawing.Point(321, 26)
        Me.cmbNo.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbNo.Name = "cmbNo"
        Me.cmbNo.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.cmbNo.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbNo.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbNo.Properties.PopupSizeable = True
        Me.cmbNo.Size = New System.Drawing.Size(118, 20)
        Me.cmbNo.TabIndex = 3
        Me.cmbNo.Tag = "501"
        '
        'cmbGroup
        '
        Me.cmbGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbGroup.EnterMoveNextControl = True
        Me.cmbGroup.Location = New System.Drawing.Point(241, 26)
        Me.cmbGroup.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbGroup.Name = "cmbGroup"
        Me.cmbGroup.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.cmbGroup.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbGroup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbGroup.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbGroup.Properties.PopupSizeable = True
        Me.cmbGroup.Size = New System.Drawing.Size(78, 20)
        Me.cmbGroup.TabIndex = 2
        Me.cmbGroup.Tag = "501"
        '
        'cmbBase
        '
        Me.cmbBase.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbBase.EnterMoveNextControl = True
        Me.cmbBase.Location = New System.Drawing.Point(1, 26)
        Me.cmbBase.Margin = New System.Windows.Forms.Padding(1)
        Me.cmbBase.Name = "cmbBase"
        Me.cmbBase.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.cmbBase.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.cmbBase.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBase.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.cmbBase.Properties.PopupSizeable = True
        Me.cmbBase.Size = New System.Drawing.Size(118, 20)
        Me.cmbBase.TabIndex = 0
        Me.cmbBase.Tag = "501"
        '
        'Label5
        '
        Me.Label5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(1, 5)
        Me.Label5.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 20)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Base"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(121, 5)
        Me.Label1.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 20)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "Serie"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(241, 5)
        Me.Label3.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(78, 20)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "Color Group"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(321, 5)
        Me.Label4.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 20)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Color No"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(441, 5)
        Me.Label6.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(78, 20)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Amount"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(521, 5)
        Me.Label7.Margin = New System.Windows.Forms.Padding(1, 1, 1, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(78, 20)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "Unit"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdClose
        '
        Me.cmdClose.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdClose.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdClose.Location = New System.Drawing.Point(813, 5)
        Me.cmdClose.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cmdClose.Name = "cmdClose"
        Me.TableLayoutPanel2.SetRowSpan(Me.cmdClose, 2)
        Me.cmdClose.Size = New System.Drawing.Size(108, 40)
        Me.cmdClose.TabIndex = 7
        Me.cmdClose.Text = "E&xit"
        Me.cmdClose.UseVisualStyleBackColor = False
        '
        'cmdShow
        '
        Me.cmdShow.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdShow.BackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdShow.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdShow.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdShow.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.cmdShow.ForeColor = System.Drawing.Color.White
        Me.cmdShow.Location = New System.Drawing.Point(603, 5)
        Me.cmdShow.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.cmdShow.Name = "cmdShow"
        Me.TableLayoutPanel2.SetRowSpan(Me.cmdShow, 2)
        Me.cmdShow.Size = New System.Drawing.Size(104, 40)
        Me.cmdShow.TabIndex = 6
        Me.cmdShow.Text = "Show &Formula"
        Me.cmdShow.UseVisualStyleBackColor = False
        '
        'txtAmount
        '
        Me.txtAmount.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtAmount.EditValue = "100"
        Me.txtAmount.EnterMoveNextControl = True
        Me.txtAmount.Location = New System.Drawing.Point(441, 26)
        Me.txtAmount.Margin = New System.Windows.Forms.Padding(1)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Properties.Appearance.Options.UseTextOptions = True
        Me.txtAmount.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAmount.Properties.AppearanceFocused.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(239, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.txtAmount.Properties.AppearanceFocused.Options.UseBackColor = True
        Me.txtAmount.Properties.AppearanceFocused.Options.UseTextOptions = True
        Me.txtAmount.Properties.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtAmount.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.txtAmount.Properties.MaxLength = 50
        Me.txtAmount.Size = New System.Drawing.Size(78, 20)
        Me.txtAmount.TabIndex = 4
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.BackgroundImage = CType(resources.GetObject("TableLayoutPanel3.BackgroundImage"), System.Drawing.Image)
        Me.TableLayoutPanel3.ColumnCount = 3
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 720.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.TableLayoutPanel4, 1, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(5, 80)
        Me.TableLayoutPanel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 3
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 68.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 65.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(924, 341)
        Me.TableLayoutPanel3.TabIndex = 1
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.cmdPrint, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.grRecipe, 0, 1)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(102, 68)
        Me.TableLayoutPanel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(720, 208)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'cmdPrint
        '
        Me.cmdPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.cmdPrint.BackColor = System.Drawing.SystemColors.Control
        Me.cmdPrint.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.cmdPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmdPrint.Location = New System.Drawing.Point(11, 7)
        Me.cmdPrint.Margin = New System.Windows.Forms.Padding(11, 3, 3, 0)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(108, 23)
        Me.cmdPrint.TabIndex = 0
        Me.cmdPrint.Text = "&Print Formula"
        Me.cmdPrint.UseVisualStyleBackColor = False
        '
        'grRecipe
        '
        Me.grRecipe.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grRecipe.DataMember = "dsRecipe"
        Me.grRecipe.DataSource = Me.DataSet
        Me.grRecipe.Location = New System.Drawing.Point(11, 41)
        Me.grRecipe.LookAndFeel.UseDefaultLookAndFeel = False
        Me.grRecipe.MainView = Me.vvRecipe
        Me.grRecipe.Margin = New System.Windows.Forms.Padding(11)
        Me.grRecipe.Name = "grRecipe"
        Me.grRecipe.Size = New System.Drawing.Size(698, 156)
        Me.grRecipe.TabIndex = 1
        Me.grRecipe.Tag = ""
        Me.grRecipe.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.vvRecipe})
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "NewDataSet"
        Me.DataSet.Tables.AddRange(New System.Data.DataTable() {Me.dsRecipe})
        '
        'dsRecipe
        '
        Me.dsRecipe.Columns.AddRange(New System.Data.DataColumn() {Me.DataColumn3, Me.DataColumn4, Me.DataColumn10, Me.DataColumn11, Me.DataColumn1})
        Me.dsRecipe.TableName = "dsRecipe"
        '
        'DataColumn3
        '
        Me.DataColumn3.Caption = "Comp.Code"
        Me.DataColumn3.ColumnName = "PaintCode"
        '
        'DataColumn4
        '
        Me.DataColumn4.Caption = "Component"
        Me.DataColumn4.ColumnName = "PaintName"
        '
        'DataColumn10
        '
        Me.DataColumn10.Caption = "Percent"
        Me.DataColumn10.ColumnName = "Amount"
        Me.DataColumn10.DataType = GetType(Single)
        '
        'DataColumn11
        '
        Me.DataColumn11.Caption = "Total Amount"
        Me.DataColumn11.ColumnName = "Kgs"
        Me.DataColumn11.DataType = GetType(Single)
        '
        'DataColumn1
        '
        Me.DataColumn1.ColumnName = "Density"
        Me.DataColumn1.DataType = GetType(Single)
        '
        'vvRecipe
        '
        Me.vvRecipe.Appearance.OddRow.BackColor = System.Drawing.Color.White
        Me.vvRecipe.Appearance.OddRow.Options.UseBackColor = True
        Me.vvRecipe.AppearancePrint.EvenRow.BackColor = System.Drawing.Color.White
        Me.vvRecipe.AppearancePrint.EvenRow.BorderColor = System.Drawing.Color.Black
        Me.vvRecipe.AppearancePrint.EvenRow.Options.UseBackColor = True
        Me.vvRecipe.AppearancePrint.EvenRow.Options.UseBorderColor = True
        Me.vvRecipe.AppearancePrint.FilterPanel.BackColor = System.Drawing.Color.Gainsboro
        Me.vvRecipe.AppearancePrint.FilterPanel.Options.UseBackColor = True
        Me.vvRecipe.AppearancePrint.FooterPanel.BackColor = System.Drawing.Color.Gainsboro
        Me.vvRecipe.AppearancePrint.FooterPanel.Options.UseBackColor = True
        Me.vvRecipe.AppearancePrint.GroupFooter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.vvRecipe.AppearancePrint.GroupFooter.Options.UseBackColor = True
        Me.vvRecipe.AppearancePrint.GroupRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.vvRecipe.AppearancePrint.GroupRow.Options.UseBackColor = True
        Me.vvRecipe.AppearancePrint.HeaderPanel.BackColor = System.Drawing.Color.Gainsboro
        Me.vvRecipe.AppearancePrint.HeaderPanel.Options.UseBackColor = True
        Me.vvRecipe.AppearancePrint.Lines.BackColor = System.Drawing.Color.Black
        Me.vvRecipe.AppearancePrint.Lines.BorderColor = System.Drawing.Color.Black
        Me.vvRecipe.AppearancePrint.Lines.Options.UseBackColor = True
        Me.vvRecipe.AppearancePrint.Lines.Options.UseBorderColor = True
        Me.vvRecipe.AppearancePrint.OddRow.BackColor = System.Drawing.Color.WhiteSmoke
        Me.vvRecipe.AppearancePrint.OddRow.BorderColor = System.Drawing.Color.Black
        Me.vvRecipe.AppearancePrint.OddRow.Options.UseBackColor = True
        Me.vvRecipe.AppearancePrint.OddRow.Options.UseBorderColor = True
        Me.vvRecipe.AppearancePrint.Row.BorderColor = System.Drawing.Color.Black
        Me.vvRecipe.AppearancePrint.Row.Options.UseBorderColor = True
        Me.vvRecipe.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPaintCode, Me.colPaintName, Me.colAmount, Me.colKgs})
        Me.vvRecipe.GridControl = Me.grRecipe
        Me.vvRecipe.Name = "vvRecipe"
        Me.vvRecipe.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.vvRecipe.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[True]
        Me.vvRecipe.OptionsBehavior.Editable = False
        Me.vvRecipe.OptionsBehavior.ReadOnly = True
        Me.vvRecipe.OptionsMenu.EnableColumnMenu = False
        Me.vvRecipe.OptionsMenu.EnableFooterMenu = False
        Me.vvRecipe.OptionsMenu.EnableGroupPanelMenu = False
        Me.vvRecipe.OptionsPrint.EnableAppearanceEvenRow = True
        Me.vvRecipe.OptionsPrint.EnableAppearanceOddRow = True
        Me.vvRecipe.OptionsPrint.UsePrintStyles = True
        Me.vvRecipe.OptionsSelection.InvertSelection = True
        Me.vvRecipe.OptionsView.EnableAppearanceEvenRow = True
        Me.vvRecipe.OptionsView.EnableAppearanceOddRow = True
        Me.vvRecipe.OptionsView.RowAutoHeight = True
        Me.vvRecipe.OptionsView.ShowFooter = True
        Me.vvRecipe.OptionsView.ShowGroupPanel = False
        Me.vvRecipe.OptionsView.ShowIndicator = False
        '
        'colPaintCode
        '
        Me.colPaintCode.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colPaintCode.AppearanceCell.Options.UseFont = True
        Me.colPaintCode.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colPaintCode.AppearanceHeader.Options.UseFont = True
        Me.colPaintCode.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaintCode.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaintCode.FieldName = "PaintCode"
        Me.colPaintCode.Name = "colPaintCode"
        Me.colPaintCode.OptionsColumn.AllowEdit = False
        Me.colPaintCode.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colPaintCode.OptionsColumn.AllowMove = False
        Me.colPaintCode.OptionsColumn.AllowShowHide = False
        Me.colPaintCode.OptionsColumn.ReadOnly = True
        Me.colPaintCode.OptionsColumn.ShowInCustomizationForm = False
        Me.colPaintCode.OptionsColumn.ShowInExpressionEditor = False
        Me.colPaintCode.Visible = True
        Me.colPaintCode.VisibleIndex = 0
        Me.colPaintCode.Width = 125
        '
        'colPaintName
        '
        Me.colPaintName.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colPaintName.AppearanceCell.Options.UseFont = True
        Me.colPaintName.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colPaintName.AppearanceHeader.Options.UseFont = True
        Me.colPaintName.AppearanceHeader.Options.UseTextOptions = True
        Me.colPaintName.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colPaintName.FieldName = "PaintName"
        Me.colPaintName.Name = "colPaintName"
        Me.colPaintName.OptionsColumn.AllowEdit = False
        Me.colPaintName.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colPaintName.OptionsColumn.AllowMove = False
        Me.colPaintName.OptionsColumn.AllowShowHide = False
        Me.colPaintName.OptionsColumn.ReadOnly = True
        Me.colPaintName.OptionsColumn.ShowInCustomizationForm = False
        Me.colPaintName.OptionsColumn.ShowInExpressionEditor = False
        Me.colPaintName.Visible = True
        Me.colPaintName.VisibleIndex = 1
        Me.colPaintName.Width = 375
        '
        'colAmount
        '
        Me.colAmount.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colAmount.AppearanceCell.Options.UseFont = True
        Me.colAmount.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colAmount.AppearanceHeader.Options.UseFont = True
        Me.colAmount.AppearanceHeader.Options.UseTextOptions = True
        Me.colAmount.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colAmount.DisplayFormat.FormatString = "{0:n4} %"
        Me.colAmount.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colAmount.OptionsColumn.AllowMove = False
        Me.colAmount.OptionsColumn.AllowShowHide = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.OptionsColumn.ShowInCustomizationForm = False
        Me.colAmount.OptionsColumn.ShowInExpressionEditor = False
        Me.colAmount.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Amount", "{0:n2} %")})
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 2
        Me.colAmount.Width = 94
        '
        'colKgs
        '
        Me.colKgs.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colKgs.AppearanceCell.Options.UseFont = True
        Me.colKgs.AppearanceHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.colKgs.AppearanceHeader.Options.UseFont = True
        Me.colKgs.AppearanceHeader.Options.UseTextOptions = True
        Me.colKgs.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colKgs.Caption = "Total"
        Me.colKgs.DisplayFormat.FormatString = "{0:n3}"
        Me.colKgs.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKgs.FieldName = "Kgs"
        Me.colKgs.Name = "colKgs"
        Me.colKgs.OptionsColumn.AllowEdit = False
        Me.colKgs.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[True]
        Me.colKgs.OptionsColumn.AllowMove = False
        Me.colKgs.OptionsColumn.AllowShowHide = False
        Me.colKgs.OptionsColumn.ReadOnly = True
        Me.colKgs.OptionsColumn.ShowInCustomizationForm = False
        Me.colKgs.OptionsColumn.ShowInExpressionEditor = False
        Me.colKgs.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "Kgs", "{0:n3}")})
        Me.colKgs.Visible = True
        Me.colKgs.VisibleIndex = 3
        Me.colKgs.Width = 102
        '
        'frmShowFormula
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(934, 426)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmShowFormula"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Tag = "600"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.cmbSerie.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBase.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.grRecipe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsRecipe, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.vvRecipe, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents cmbSerie As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents cmbNo As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents cmbGroup As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents cmbBase As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdShow As System.Windows.Forms.Button
    Friend WithEvents cmbUnit As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents txtAmount As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataSet As System.Data.DataSet
    Friend WithEvents dsRecipe As System.Data.DataTable
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents grRecipe As DevExpress.XtraGrid.GridControl
    Friend WithEvents vvRecipe As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents colPaintCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaintName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKgs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn1 As System.Data.DataColumn
End Class
