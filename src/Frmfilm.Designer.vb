<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFilm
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
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.fcode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fname = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fdir = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.factor = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.fcount = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtnCancel = New System.Windows.Forms.Button
        Me.BtnOk = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TxtCode = New System.Windows.Forms.TextBox
        Me.TxtName = New System.Windows.Forms.TextBox
        Me.TxtDir = New System.Windows.Forms.TextBox
        Me.TxtActor = New System.Windows.Forms.TextBox
        Me.TxtCount = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.DataGridView2 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtnCancelE = New System.Windows.Forms.Button
        Me.BtnSerchE = New System.Windows.Forms.Button
        Me.BtnOkE = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TxtCodeE = New System.Windows.Forms.TextBox
        Me.TxtNameE = New System.Windows.Forms.TextBox
        Me.TxtDirE = New System.Windows.Forms.TextBox
        Me.TxtActorE = New System.Windows.Forms.TextBox
        Me.TxtCountE = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.DataGridView3 = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BtnCancelD = New System.Windows.Forms.Button
        Me.BtnSerchD = New System.Windows.Forms.Button
        Me.BtnDel = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TxtCodeD = New System.Windows.Forms.TextBox
        Me.TxtNameD = New System.Windows.Forms.TextBox
        Me.TxtDirD = New System.Windows.Forms.TextBox
        Me.TxtActorD = New System.Windows.Forms.TextBox
        Me.TxtCountD = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeftLayout = True
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(554, 470)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Controls.Add(Me.BtnCancel)
        Me.TabPage1.Controls.Add(Me.BtnOk)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(546, 441)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "ورود اطــلاعــات"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.fcode, Me.fname, Me.fdir, Me.factor, Me.fcount})
        Me.DataGridView1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView1.Location = New System.Drawing.Point(3, 247)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(540, 191)
        Me.DataGridView1.TabIndex = 3
        '
        'fcode
        '
        Me.fcode.DataPropertyName = "fcode"
        Me.fcode.HeaderText = "کد فیلم"
        Me.fcode.Name = "fcode"
        '
        'fname
        '
        Me.fname.DataPropertyName = "fname"
        Me.fname.HeaderText = "نام فیلم"
        Me.fname.Name = "fname"
        '
        'fdir
        '
        Me.fdir.DataPropertyName = "fdir"
        Me.fdir.HeaderText = "نام کارگردان"
        Me.fdir.Name = "fdir"
        '
        'factor
        '
        Me.factor.DataPropertyName = "factor"
        Me.factor.HeaderText = "هنرپیشه معروف"
        Me.factor.Name = "factor"
        '
        'fcount
        '
        Me.fcount.DataPropertyName = "fcount"
        Me.fcount.HeaderText = "تعداد فیلم"
        Me.fcount.Name = "fcount"
        '
        'BtnCancel
        '
        Me.BtnCancel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCancel.Location = New System.Drawing.Point(356, 218)
        Me.BtnCancel.Name = "BtnCancel"
        Me.BtnCancel.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancel.TabIndex = 2
        Me.BtnCancel.Text = "انصراف"
        Me.BtnCancel.UseVisualStyleBackColor = True
        '
        'BtnOk
        '
        Me.BtnOk.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnOk.Location = New System.Drawing.Point(452, 218)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(75, 23)
        Me.BtnOk.TabIndex = 1
        Me.BtnOk.Text = "ثبت"
        Me.BtnOk.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TxtCode)
        Me.GroupBox1.Controls.Add(Me.TxtName)
        Me.GroupBox1.Controls.Add(Me.TxtDir)
        Me.GroupBox1.Controls.Add(Me.TxtActor)
        Me.GroupBox1.Controls.Add(Me.TxtCount)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(543, 180)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "مشخصات فیلم"
        '
        'TxtCode
        '
        Me.TxtCode.Location = New System.Drawing.Point(403, 36)
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Size = New System.Drawing.Size(62, 23)
        Me.TxtCode.TabIndex = 9
        '
        'TxtName
        '
        Me.TxtName.Location = New System.Drawing.Point(19, 36)
        Me.TxtName.Name = "TxtName"
        Me.TxtName.Size = New System.Drawing.Size(142, 23)
        Me.TxtName.TabIndex = 11
        '
        'TxtDir
        '
        Me.TxtDir.Location = New System.Drawing.Point(323, 81)
        Me.TxtDir.Name = "TxtDir"
        Me.TxtDir.Size = New System.Drawing.Size(142, 23)
        Me.TxtDir.TabIndex = 12
        '
        'TxtActor
        '
        Me.TxtActor.Location = New System.Drawing.Point(19, 81)
        Me.TxtActor.Name = "TxtActor"
        Me.TxtActor.Size = New System.Drawing.Size(142, 23)
        Me.TxtActor.TabIndex = 15
        '
        'TxtCount
        '
        Me.TxtCount.Location = New System.Drawing.Point(403, 122)
        Me.TxtCount.Name = "TxtCount"
        Me.TxtCount.Size = New System.Drawing.Size(62, 23)
        Me.TxtCount.TabIndex = 17
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(474, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "کد فیلم"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(221, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "نام فیلم"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(471, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "کارگردان"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(178, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(95, 16)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "هنرپیشه معروف"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(489, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(34, 16)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "تعداد"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DataGridView2)
        Me.TabPage2.Controls.Add(Me.BtnCancelE)
        Me.TabPage2.Controls.Add(Me.BtnSerchE)
        Me.TabPage2.Controls.Add(Me.BtnOkE)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(546, 441)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "ویــرایــش"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView2.Location = New System.Drawing.Point(3, 247)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView2.Size = New System.Drawing.Size(540, 191)
        Me.DataGridView2.TabIndex = 4
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "fcode"
        Me.DataGridViewTextBoxColumn1.HeaderText = "کد فیلم"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "fname"
        Me.DataGridViewTextBoxColumn2.HeaderText = "نام فیلم"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "fdir"
        Me.DataGridViewTextBoxColumn3.HeaderText = "نام کارگردان"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "factor"
        Me.DataGridViewTextBoxColumn4.HeaderText = "هنرپیشه معروف"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "fcount"
        Me.DataGridViewTextBoxColumn5.HeaderText = "تعداد فیلم"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'BtnCancelE
        '
        Me.BtnCancelE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCancelE.Location = New System.Drawing.Point(260, 218)
        Me.BtnCancelE.Name = "BtnCancelE"
        Me.BtnCancelE.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancelE.TabIndex = 3
        Me.BtnCancelE.Text = "انصراف"
        Me.BtnCancelE.UseVisualStyleBackColor = True
        '
        'BtnSerchE
        '
        Me.BtnSerchE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSerchE.Location = New System.Drawing.Point(356, 218)
        Me.BtnSerchE.Name = "BtnSerchE"
        Me.BtnSerchE.Size = New System.Drawing.Size(75, 23)
        Me.BtnSerchE.TabIndex = 2
        Me.BtnSerchE.Text = "جستجو"
        Me.BtnSerchE.UseVisualStyleBackColor = True
        '
        'BtnOkE
        '
        Me.BtnOkE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnOkE.Location = New System.Drawing.Point(452, 218)
        Me.BtnOkE.Name = "BtnOkE"
        Me.BtnOkE.Size = New System.Drawing.Size(75, 23)
        Me.BtnOkE.TabIndex = 1
        Me.BtnOkE.Text = "ویرایش"
        Me.BtnOkE.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TxtCodeE)
        Me.GroupBox2.Controls.Add(Me.TxtNameE)
        Me.GroupBox2.Controls.Add(Me.TxtDirE)
        Me.GroupBox2.Controls.Add(Me.TxtActorE)
        Me.GroupBox2.Controls.Add(Me.TxtCountE)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Location = New System.Drawing.Point(0, 16)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(543, 180)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "مشخصات فیلم"
        '
        'TxtCodeE
        '
        Me.TxtCodeE.Location = New System.Drawing.Point(403, 36)
        Me.TxtCodeE.Name = "TxtCodeE"
        Me.TxtCodeE.Size = New System.Drawing.Size(62, 23)
        Me.TxtCodeE.TabIndex = 9
        '
        'TxtNameE
        '
        Me.TxtNameE.Location = New System.Drawing.Point(19, 36)
        Me.TxtNameE.Name = "TxtNameE"
        Me.TxtNameE.Size = New System.Drawing.Size(142, 23)
        Me.TxtNameE.TabIndex = 11
        '
        'TxtDirE
        '
        Me.TxtDirE.Location = New System.Drawing.Point(323, 81)
        Me.TxtDirE.Name = "TxtDirE"
        Me.TxtDirE.Size = New System.Drawing.Size(142, 23)
        Me.TxtDirE.TabIndex = 12
        '
        'TxtActorE
        '
        Me.TxtActorE.Location = New System.Drawing.Point(19, 81)
        Me.TxtActorE.Name = "TxtActorE"
        Me.TxtActorE.Size = New System.Drawing.Size(142, 23)
        Me.TxtActorE.TabIndex = 15
        '
        'TxtCountE
        '
        Me.TxtCountE.Location = New System.Drawing.Point(403, 122)
        Me.TxtCountE.Name = "TxtCountE"
        Me.TxtCountE.Size = New System.Drawing.Size(62, 23)
        Me.TxtCountE.TabIndex = 17
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(474, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "کد فیلم"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(221, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 16)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "نام فیلم"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(471, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 16)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "کارگردان"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(178, 81)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(95, 16)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "هنرپیشه معروف"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(489, 122)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(34, 16)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "تعداد"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.DataGridView3)
        Me.TabPage3.Controls.Add(Me.BtnCancelD)
        Me.TabPage3.Controls.Add(Me.BtnSerchD)
        Me.TabPage3.Controls.Add(Me.BtnDel)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 25)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(546, 441)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "حــــذف"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.DataGridView3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridView3.Location = New System.Drawing.Point(0, 250)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(546, 191)
        Me.DataGridView3.TabIndex = 4
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "fcode"
        Me.DataGridViewTextBoxColumn6.HeaderText = "کد فیلم"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "fname"
        Me.DataGridViewTextBoxColumn7.HeaderText = "نام فیلم"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "fdir"
        Me.DataGridViewTextBoxColumn8.HeaderText = "نام کارگردان"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "factor"
        Me.DataGridViewTextBoxColumn9.HeaderText = "هنرپیشه معروف"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "fcount"
        Me.DataGridViewTextBoxColumn10.HeaderText = "تعداد فیلم"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'BtnCancelD
        '
        Me.BtnCancelD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnCancelD.Location = New System.Drawing.Point(260, 218)
        Me.BtnCancelD.Name = "BtnCancelD"
        Me.BtnCancelD.Size = New System.Drawing.Size(75, 23)
        Me.BtnCancelD.TabIndex = 3
        Me.BtnCancelD.Text = "انصراف"
        Me.BtnCancelD.UseVisualStyleBackColor = True
        '
        'BtnSerchD
        '
        Me.BtnSerchD.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnSerchD.Location = New System.Drawing.Point(356, 218)
        Me.BtnSerchD.Name = "BtnSerchD"
        Me.BtnSerchD.Size = New System.Drawing.Size(75, 23)
        Me.BtnSerchD.TabIndex = 2
        Me.BtnSerchD.Text = "جستجو"
        Me.BtnSerchD.UseVisualStyleBackColor = True
        '
        'BtnDel
        '
        Me.BtnDel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.BtnDel.Location = New System.Drawing.Point(452, 218)
        Me.BtnDel.Name = "BtnDel"
        Me.BtnDel.Size = New System.Drawing.Size(75, 23)
        Me.BtnDel.TabIndex = 1
        Me.BtnDel.Text = "حذف"
        Me.BtnDel.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.TxtCodeD)
        Me.GroupBox3.Controls.Add(Me.TxtNameD)
        Me.GroupBox3.Controls.Add(Me.TxtDirD)
        Me.GroupBox3.Controls.Add(Me.TxtActorD)
        Me.GroupBox3.Controls.Add(Me.TxtCountD)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 16)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(543, 180)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "مشخصات فیلم"
        '
        'TxtCodeD
        '
        Me.TxtCodeD.Location = New System.Drawing.Point(403, 36)
        Me.TxtCodeD.Name = "TxtCodeD"
        Me.TxtCodeD.Size = New System.Drawing.Size(62, 23)
        Me.TxtCodeD.TabIndex = 9
        '
        'TxtNameD
        '
        Me.TxtNameD.Location = New System.Drawing.Point(19, 36)
        Me.TxtNameD.Name = "TxtNameD"
        Me.TxtNameD.Size = New System.Drawing.Size(142, 23)
        Me.TxtNameD.TabIndex = 11
        '
        'TxtDirD
        '
        Me.TxtDirD.Location = New System.Drawing.Point(323, 81)
        Me.TxtDirD.Name = "TxtDirD"
        Me.TxtDirD.Size = New System.Drawing.Size(142, 23)
        Me.TxtDirD.TabIndex = 12
        '
        'TxtActorD
        '
        Me.TxtActorD.Location = New System.Drawing.Point(19, 81)
        Me.TxtActorD.Name = "TxtActorD"
        Me.TxtActorD.Size = New System.Drawing.Size(142, 23)
        Me.TxtActorD.TabIndex = 15
        '
        'TxtCountD
        '
        Me.TxtCountD.Location = New System.Drawing.Point(403, 122)
        Me.TxtCountD.Name = "TxtCountD"
        Me.TxtCountD.Size = New System.Drawing.Size(62, 23)
        Me.TxtCountD.TabIndex = 17
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(474, 36)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 16)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "کد فیلم"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(221, 36)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 16)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "نام فیلم"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(471, 81)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 16)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "کارگردان"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(178, 81)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 16)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "هنرپیشه معروف"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(489, 122)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(34, 16)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "تعداد"
        '
        'FrmFilm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 470)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmFilm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "مشخصات فیلم"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents BtnCancel As System.Windows.Forms.Button
    Friend WithEvents BtnOk As System.Windows.Forms.Button
    Friend WithEvents BtnCancelE As System.Windows.Forms.Button
    Friend WithEvents BtnSerchE As System.Windows.Forms.Button
    Friend WithEvents BtnOkE As System.Windows.Forms.Button
    Friend WithEvents BtnCancelD As System.Windows.Forms.Button
    Friend WithEvents BtnSerchD As System.Windows.Forms.Button
    Friend WithEvents BtnDel As System.Windows.Forms.Button
    Friend WithEvents TxtCode As System.Windows.Forms.TextBox
    Friend WithEvents TxtName As System.Windows.Forms.TextBox
    Friend WithEvents TxtDir As System.Windows.Forms.TextBox
    Friend WithEvents TxtActor As System.Windows.Forms.TextBox
    Friend WithEvents TxtCount As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtCodeE As System.Windows.Forms.TextBox
    Friend WithEvents TxtNameE As System.Windows.Forms.TextBox
    Friend WithEvents TxtDirE As System.Windows.Forms.TextBox
    Friend WithEvents TxtActorE As System.Windows.Forms.TextBox
    Friend WithEvents TxtCountE As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtCodeD As System.Windows.Forms.TextBox
    Friend WithEvents TxtNameD As System.Windows.Forms.TextBox
    Friend WithEvents TxtDirD As System.Windows.Forms.TextBox
    Friend WithEvents TxtActorD As System.Windows.Forms.TextBox
    Friend WithEvents TxtCountD As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents fcode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fdir As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents factor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents fcount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
