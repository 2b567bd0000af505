<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Laser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Laser))
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.visiontxt = New System.Windows.Forms.TextBox
        Me.Eyecmb = New System.Windows.Forms.ComboBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.POP = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.pdoc = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.OPDIDL = New System.Windows.Forms.Label
        Me.pn = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Dign = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.LAID = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Lward = New System.Windows.Forms.Label
        Me.LBED = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TreatmentHistory = New System.Windows.Forms.TreeView
        Me.Label12 = New System.Windows.Forms.Label
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Remarktxt = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.sittingtxt = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Powertxt = New System.Windows.Forms.TextBox
        Me.Noburns = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Exptime = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Spotsize = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.APviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.APviewTableAdapter
        Me.areatxt = New System.Windows.Forms.TextBox
        Me.Techniquetxt = New System.Windows.Forms.TextBox
        Me.POP.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(850, 68)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 11
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(66, 355)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 15)
        Me.Label25.TabIndex = 426
        Me.Label25.Text = "Vision"
        '
        'visiontxt
        '
        Me.visiontxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.visiontxt.Location = New System.Drawing.Point(118, 351)
        Me.visiontxt.Name = "visiontxt"
        Me.visiontxt.Size = New System.Drawing.Size(157, 22)
        Me.visiontxt.TabIndex = 2
        '
        'Eyecmb
        '
        Me.Eyecmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Eyecmb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Eyecmb.FormattingEnabled = True
        Me.Eyecmb.Items.AddRange(New Object() {"Right Eye", "Left Eye"})
        Me.Eyecmb.Location = New System.Drawing.Point(118, 321)
        Me.Eyecmb.Name = "Eyecmb"
        Me.Eyecmb.Size = New System.Drawing.Size(92, 24)
        Me.Eyecmb.TabIndex = 1
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(940, 68)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(84, 23)
        Me.Button5.TabIndex = 12
        Me.Button5.Text = "Close"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "text_edit.png")
        '
        'POP
        '
        Me.POP.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteEntryToolStripMenuItem})
        Me.POP.Name = "ContextMenuStrip1"
        Me.POP.Size = New System.Drawing.Size(146, 26)
        '
        'DeleteEntryToolStripMenuItem
        '
        Me.DeleteEntryToolStripMenuItem.Image = My.Resources.Resources.Delete
        Me.DeleteEntryToolStripMenuItem.Name = "DeleteEntryToolStripMenuItem"
        Me.DeleteEntryToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.DeleteEntryToolStripMenuItem.Text = "Delete Entry"
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.Label5)
        Me.PanelTop.Controls.Add(Me.pdoc)
        Me.PanelTop.Controls.Add(Me.Label1)
        Me.PanelTop.Controls.Add(Me.OPDIDL)
        Me.PanelTop.Controls.Add(Me.pn)
        Me.PanelTop.Controls.Add(Me.Label22)
        Me.PanelTop.Controls.Add(Me.Dign)
        Me.PanelTop.Controls.Add(Me.Label21)
        Me.PanelTop.Controls.Add(Me.LAID)
        Me.PanelTop.Controls.Add(Me.Label2)
        Me.PanelTop.Controls.Add(Me.Label24)
        Me.PanelTop.Controls.Add(Me.Lward)
        Me.PanelTop.Controls.Add(Me.LBED)
        Me.PanelTop.Controls.Add(Me.Label3)
        Me.PanelTop.Controls.Add(Me.Label19)
        Me.PanelTop.Controls.Add(Me.Label7)
        Me.PanelTop.Controls.Add(Me.DateTimePicker1)
        Me.PanelTop.Controls.Add(Me.TreatmentHistory)
        Me.PanelTop.Controls.Add(Me.Label12)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(1036, 283)
        Me.PanelTop.TabIndex = 1251
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(666, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 15)
        Me.Label5.TabIndex = 1295
        Me.Label5.Text = "Doctor Incharge :"
        '
        'pdoc
        '
        Me.pdoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pdoc.AutoSize = True
        Me.pdoc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pdoc.ForeColor = System.Drawing.Color.Black
        Me.pdoc.Location = New System.Drawing.Point(776, 76)
        Me.pdoc.Name = "pdoc"
        Me.pdoc.Size = New System.Drawing.Size(21, 15)
        Me.pdoc.TabIndex = 1294
        Me.pdoc.Text = "01"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 113)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 15)
        Me.Label1.TabIndex = 1289
        Me.Label1.Text = "OPD No."
        '
        'OPDIDL
        '
        Me.OPDIDL.AutoSize = True
        Me.OPDIDL.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPDIDL.ForeColor = System.Drawing.Color.Maroon
        Me.OPDIDL.Location = New System.Drawing.Point(96, 113)
        Me.OPDIDL.Name = "OPDIDL"
        Me.OPDIDL.Size = New System.Drawing.Size(21, 15)
        Me.OPDIDL.TabIndex = 1285
        Me.OPDIDL.Text = "01"
        '
        'pn
        '
        Me.pn.AutoSize = True
        Me.pn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pn.ForeColor = System.Drawing.Color.Green
        Me.pn.Location = New System.Drawing.Point(96, 139)
        Me.pn.Name = "pn"
        Me.pn.Size = New System.Drawing.Size(21, 15)
        Me.pn.TabIndex = 1286
        Me.pn.Text = "01"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(12, 193)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 15)
        Me.Label22.TabIndex = 1292
        Me.Label22.Text = "Bed ID :"
        '
        'Dign
        '
        Me.Dign.AutoSize = True
        Me.Dign.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dign.ForeColor = System.Drawing.Color.Green
        Me.Dign.Location = New System.Drawing.Point(96, 249)
        Me.Dign.Name = "Dign"
        Me.Dign.Size = New System.Drawing.Size(21, 15)
        Me.Dign.TabIndex = 1287
        Me.Dign.Text = "01"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(12, 219)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(57, 15)
        Me.Label21.TabIndex = 1293
        Me.Label21.Text = "In Ward :"
        '
        'LAID
        '
        Me.LAID.AutoSize = True
        Me.LAID.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LAID.ForeColor = System.Drawing.Color.Maroon
        Me.LAID.Location = New System.Drawing.Point(96, 165)
        Me.LAID.Name = "LAID"
        Me.LAID.Size = New System.Drawing.Size(21, 15)
        Me.LAID.TabIndex = 1284
        Me.LAID.Text = "01"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(12, 249)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(62, 15)
        Me.Label2.TabIndex = 1291
        Me.Label2.Text = "Dignosis :"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(12, 165)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(57, 15)
        Me.Label24.TabIndex = 1288
        Me.Label24.Text = "Admit ID."
        '
        'Lward
        '
        Me.Lward.AutoSize = True
        Me.Lward.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lward.ForeColor = System.Drawing.Color.Maroon
        Me.Lward.Location = New System.Drawing.Point(96, 219)
        Me.Lward.Name = "Lward"
        Me.Lward.Size = New System.Drawing.Size(21, 15)
        Me.Lward.TabIndex = 1282
        Me.Lward.Text = "01"
        '
        'LBED
        '
        Me.LBED.AutoSize = True
        Me.LBED.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBED.ForeColor = System.Drawing.Color.Green
        Me.LBED.Location = New System.Drawing.Point(96, 193)
        Me.LBED.Name = "LBED"
        Me.LBED.Size = New System.Drawing.Size(21, 15)
        Me.LBED.TabIndex = 1283
        Me.LBED.Text = "01"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 139)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 15)
        Me.Label3.TabIndex = 1290
        Me.Label3.Text = "Name :"
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.DimGray
        Me.Label19.Location = New System.Drawing.Point(921, 131)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(103, 15)
        Me.Label19.TabIndex = 1281
        Me.Label19.Text = "Previous History:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Font = New System.Drawing.Font("Arial", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(3, 72)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(155, 22)
        Me.Label7.TabIndex = 1234
        Me.Label7.Text = "Refraction Card"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DateTimePicker1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Location = New System.Drawing.Point(776, 102)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(248, 22)
        Me.DateTimePicker1.TabIndex = 0
        '
        'TreatmentHistory
        '
        Me.TreatmentHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreatmentHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TreatmentHistory.ImageIndex = 0
        Me.TreatmentHistory.ImageList = Me.ImageList1
        Me.TreatmentHistory.Location = New System.Drawing.Point(776, 150)
        Me.TreatmentHistory.Name = "TreatmentHistory"
        Me.TreatmentHistory.SelectedImageIndex = 0
        Me.TreatmentHistory.Size = New System.Drawing.Size(248, 116)
        Me.TreatmentHistory.TabIndex = 14
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(700, 105)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 16)
        Me.Label12.TabIndex = 1014
        Me.Label12.Text = "Entry Date"
        '
        'PanelBottom
        '
        Me.PanelBottom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelBottom.Controls.Add(Me.Label29)
        Me.PanelBottom.Controls.Add(Me.Remarktxt)
        Me.PanelBottom.Controls.Add(Me.Button3)
        Me.PanelBottom.Controls.Add(Me.Button2)
        Me.PanelBottom.Controls.Add(Me.Button5)
        Me.PanelBottom.Location = New System.Drawing.Point(0, 473)
        Me.PanelBottom.Name = "PanelBottom"
        Me.PanelBottom.Size = New System.Drawing.Size(1036, 96)
        Me.PanelBottom.TabIndex = 1283
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label29.Location = New System.Drawing.Point(10, 1)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(57, 17)
        Me.Label29.TabIndex = 1047
        Me.Label29.Text = "Remark"
        '
        'Remarktxt
        '
        Me.Remarktxt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Remarktxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remarktxt.Location = New System.Drawing.Point(11, 21)
        Me.Remarktxt.Multiline = True
        Me.Remarktxt.Name = "Remarktxt"
        Me.Remarktxt.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Remarktxt.Size = New System.Drawing.Size(1021, 41)
        Me.Remarktxt.TabIndex = 10
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(6, 68)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "New"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(4, 291)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 16)
        Me.Label10.TabIndex = 1285
        Me.Label10.Text = "Laser Tratment"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(246, 293)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 15)
        Me.Label8.TabIndex = 1282
        Me.Label8.Text = "Previous History:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(80, 325)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 15)
        Me.Label4.TabIndex = 426
        Me.Label4.Text = "Eye"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(30, 411)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(77, 15)
        Me.Label9.TabIndex = 426
        Me.Label9.Text = "Area Treated"
        '
        'sittingtxt
        '
        Me.sittingtxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sittingtxt.Location = New System.Drawing.Point(118, 379)
        Me.sittingtxt.Name = "sittingtxt"
        Me.sittingtxt.Size = New System.Drawing.Size(157, 22)
        Me.sittingtxt.TabIndex = 3
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(47, 383)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(60, 15)
        Me.Label11.TabIndex = 426
        Me.Label11.Text = "Sitting No"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(35, 441)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 15)
        Me.Label13.TabIndex = 426
        Me.Label13.Text = "No of Burns"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(318, 438)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(42, 15)
        Me.Label14.TabIndex = 426
        Me.Label14.Text = "Power"
        '
        'Powertxt
        '
        Me.Powertxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Powertxt.Location = New System.Drawing.Point(371, 434)
        Me.Powertxt.Name = "Powertxt"
        Me.Powertxt.Size = New System.Drawing.Size(157, 22)
        Me.Powertxt.TabIndex = 9
        '
        'Noburns
        '
        Me.Noburns.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Noburns.Location = New System.Drawing.Point(118, 437)
        Me.Noburns.Name = "Noburns"
        Me.Noburns.Size = New System.Drawing.Size(157, 22)
        Me.Noburns.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(299, 352)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(61, 15)
        Me.Label15.TabIndex = 426
        Me.Label15.Text = "Exp. Time"
        '
        'Exptime
        '
        Me.Exptime.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Exptime.Location = New System.Drawing.Point(371, 348)
        Me.Exptime.Name = "Exptime"
        Me.Exptime.Size = New System.Drawing.Size(157, 22)
        Me.Exptime.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(302, 380)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(58, 15)
        Me.Label16.TabIndex = 426
        Me.Label16.Text = "Spot Size"
        '
        'Spotsize
        '
        Me.Spotsize.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Spotsize.Location = New System.Drawing.Point(371, 376)
        Me.Spotsize.Name = "Spotsize"
        Me.Spotsize.Size = New System.Drawing.Size(157, 22)
        Me.Spotsize.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(295, 408)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(65, 15)
        Me.Label17.TabIndex = 426
        Me.Label17.Text = "Technique"
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "APview"
        '
        'APviewTableAdapter
        '
        Me.APviewTableAdapter.ClearBeforeFill = True
        '
        'areatxt
        '
        Me.areatxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.areatxt.Location = New System.Drawing.Point(118, 409)
        Me.areatxt.Name = "areatxt"
        Me.areatxt.Size = New System.Drawing.Size(157, 22)
        Me.areatxt.TabIndex = 4
        '
        'Techniquetxt
        '
        Me.Techniquetxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Techniquetxt.Location = New System.Drawing.Point(371, 406)
        Me.Techniquetxt.Name = "Techniquetxt"
        Me.Techniquetxt.Size = New System.Drawing.Size(157, 22)
        Me.Techniquetxt.TabIndex = 8
        '
        'Laser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.BG02
        Me.ClientSize = New System.Drawing.Size(1036, 569)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.Eyecmb)
        Me.Controls.Add(Me.Noburns)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.visiontxt)
        Me.Controls.Add(Me.Powertxt)
        Me.Controls.Add(Me.sittingtxt)
        Me.Controls.Add(Me.Spotsize)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Techniquetxt)
        Me.Controls.Add(Me.Exptime)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.areatxt)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Laser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  General Examination"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.POP.ResumeLayout(False)
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.PanelBottom.ResumeLayout(False)
        Me.PanelBottom.PerformLayout()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents visiontxt As System.Windows.Forms.TextBox
    Friend WithEvents Eyecmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents POP As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TreatmentHistory As System.Windows.Forms.TreeView
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Remarktxt As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents sittingtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Powertxt As System.Windows.Forms.TextBox
    Friend WithEvents Noburns As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Exptime As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Spotsize As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents APviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.APviewTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents OPDIDL As System.Windows.Forms.Label
    Friend WithEvents pn As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Dign As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents LAID As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Lward As System.Windows.Forms.Label
    Friend WithEvents LBED As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pdoc As System.Windows.Forms.Label
    Friend WithEvents areatxt As System.Windows.Forms.TextBox
    Friend WithEvents Techniquetxt As System.Windows.Forms.TextBox
End Class
