<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GeneralExamination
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GeneralExamination))
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.Resphtxt = New System.Windows.Forms.TextBox
        Me.Glasscmb = New System.Windows.Forms.ComboBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PB = New System.Windows.Forms.BindingSource(Me.components)
        Me.POP = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DeleteEntryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PanelTop = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.OPDIDL = New System.Windows.Forms.Label
        Me.GEVisitHistory = New System.Windows.Forms.TreeView
        Me.pn = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pci = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.pph = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.pdoc = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.PanelBottom = New System.Windows.Forms.Panel
        Me.Label29 = New System.Windows.Forms.Label
        Me.Remarktxt = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Recyltxt = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Reaxistxt = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.REvision = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.REAddontxt = New System.Windows.Forms.TextBox
        Me.RevissionII = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.RDisVisiontxt = New System.Windows.Forms.TextBox
        Me.RDisVissiontxt = New System.Windows.Forms.TextBox
        Me.RDisCyltxt = New System.Windows.Forms.TextBox
        Me.RDisSPHtxt = New System.Windows.Forms.TextBox
        Me.RNeaVisionII = New System.Windows.Forms.TextBox
        Me.RNeaVision = New System.Windows.Forms.TextBox
        Me.RNeaCYLtxt = New System.Windows.Forms.TextBox
        Me.RNeaSPHtxt = New System.Windows.Forms.TextBox
        Me.DisAxis = New System.Windows.Forms.TextBox
        Me.RDisAddNotxt = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.RPrism = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.LEAddNotxt = New System.Windows.Forms.TextBox
        Me.LEAxistxt = New System.Windows.Forms.TextBox
        Me.LNeaVisionIItxt = New System.Windows.Forms.TextBox
        Me.LDisVisionII = New System.Windows.Forms.TextBox
        Me.LEVisionII = New System.Windows.Forms.TextBox
        Me.LNeaVisontxt = New System.Windows.Forms.TextBox
        Me.LDisVision = New System.Windows.Forms.TextBox
        Me.LEVissiontxt = New System.Windows.Forms.TextBox
        Me.LNeaCYLtxt = New System.Windows.Forms.TextBox
        Me.LDisCYLtxt = New System.Windows.Forms.TextBox
        Me.LECyltxt = New System.Windows.Forms.TextBox
        Me.LNeaSPHtxt = New System.Windows.Forms.TextBox
        Me.LPrism = New System.Windows.Forms.TextBox
        Me.LDisSPHtxt = New System.Windows.Forms.TextBox
        Me.LEsphtxt = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.LDisAxistxt = New System.Windows.Forms.TextBox
        Me.LDisAddontxt = New System.Windows.Forms.TextBox
        Me.PviewTableAdapter = New VeldaBex.OPDDataSetTableAdapters.PviewTableAdapter
        CType(Me.PB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.POP.SuspendLayout()
        Me.PanelTop.SuspendLayout()
        Me.PanelBottom.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Location = New System.Drawing.Point(850, 68)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 23)
        Me.Button3.TabIndex = 38
        Me.Button3.Text = "Save"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(79, 400)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(35, 15)
        Me.Label25.TabIndex = 426
        Me.Label25.Text = "SPH."
        '
        'Resphtxt
        '
        Me.Resphtxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Resphtxt.Location = New System.Drawing.Point(72, 418)
        Me.Resphtxt.Name = "Resphtxt"
        Me.Resphtxt.Size = New System.Drawing.Size(47, 22)
        Me.Resphtxt.TabIndex = 2
        '
        'Glasscmb
        '
        Me.Glasscmb.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Glasscmb.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Glasscmb.FormattingEnabled = True
        Me.Glasscmb.Items.AddRange(New Object() {"With Glassess", "Without Glasess"})
        Me.Glasscmb.Location = New System.Drawing.Point(72, 340)
        Me.Glasscmb.Name = "Glasscmb"
        Me.Glasscmb.Size = New System.Drawing.Size(157, 24)
        Me.Glasscmb.TabIndex = 1
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Location = New System.Drawing.Point(940, 68)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(84, 23)
        Me.Button5.TabIndex = 39
        Me.Button5.Text = "Close"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "text_edit.png")
        '
        'PB
        '
        Me.PB.DataMember = "Pview"
        '
        'POP
        '
        Me.POP.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DeleteEntryToolStripMenuItem})
        Me.POP.Name = "ContextMenuStrip1"
        Me.POP.Size = New System.Drawing.Size(146, 26)
        '
        'DeleteEntryToolStripMenuItem
        '
        Me.DeleteEntryToolStripMenuItem.Image = Global.VeldaBex.My.Resources.Resources.Delete
        Me.DeleteEntryToolStripMenuItem.Name = "DeleteEntryToolStripMenuItem"
        Me.DeleteEntryToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.DeleteEntryToolStripMenuItem.Text = "Delete Entry"
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.Transparent
        Me.PanelTop.Controls.Add(Me.Label19)
        Me.PanelTop.Controls.Add(Me.Label7)
        Me.PanelTop.Controls.Add(Me.DateTimePicker1)
        Me.PanelTop.Controls.Add(Me.OPDIDL)
        Me.PanelTop.Controls.Add(Me.GEVisitHistory)
        Me.PanelTop.Controls.Add(Me.pn)
        Me.PanelTop.Controls.Add(Me.Label1)
        Me.PanelTop.Controls.Add(Me.pci)
        Me.PanelTop.Controls.Add(Me.Label2)
        Me.PanelTop.Controls.Add(Me.Label3)
        Me.PanelTop.Controls.Add(Me.pph)
        Me.PanelTop.Controls.Add(Me.Label5)
        Me.PanelTop.Controls.Add(Me.pdoc)
        Me.PanelTop.Controls.Add(Me.Label12)
        Me.PanelTop.Controls.Add(Me.Label6)
        Me.PanelTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelTop.Location = New System.Drawing.Point(0, 0)
        Me.PanelTop.Name = "PanelTop"
        Me.PanelTop.Size = New System.Drawing.Size(1036, 283)
        Me.PanelTop.TabIndex = 1251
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
        'OPDIDL
        '
        Me.OPDIDL.AutoSize = True
        Me.OPDIDL.BackColor = System.Drawing.Color.Transparent
        Me.OPDIDL.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OPDIDL.ForeColor = System.Drawing.Color.Maroon
        Me.OPDIDL.Location = New System.Drawing.Point(78, 120)
        Me.OPDIDL.Name = "OPDIDL"
        Me.OPDIDL.Size = New System.Drawing.Size(22, 16)
        Me.OPDIDL.TabIndex = 1016
        Me.OPDIDL.Text = "01"
        '
        'GEVisitHistory
        '
        Me.GEVisitHistory.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GEVisitHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GEVisitHistory.ImageIndex = 0
        Me.GEVisitHistory.ImageList = Me.ImageList1
        Me.GEVisitHistory.Location = New System.Drawing.Point(776, 150)
        Me.GEVisitHistory.Name = "GEVisitHistory"
        Me.GEVisitHistory.SelectedImageIndex = 0
        Me.GEVisitHistory.Size = New System.Drawing.Size(248, 116)
        Me.GEVisitHistory.TabIndex = 1038
        '
        'pn
        '
        Me.pn.AutoSize = True
        Me.pn.BackColor = System.Drawing.Color.Transparent
        Me.pn.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pn.ForeColor = System.Drawing.Color.Green
        Me.pn.Location = New System.Drawing.Point(142, 146)
        Me.pn.Name = "pn"
        Me.pn.Size = New System.Drawing.Size(22, 16)
        Me.pn.TabIndex = 1016
        Me.pn.Text = "01"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(8, 176)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 16)
        Me.Label1.TabIndex = 1037
        Me.Label1.Text = "City :"
        '
        'pci
        '
        Me.pci.AutoSize = True
        Me.pci.BackColor = System.Drawing.Color.Transparent
        Me.pci.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pci.ForeColor = System.Drawing.Color.Black
        Me.pci.Location = New System.Drawing.Point(142, 176)
        Me.pci.Name = "pci"
        Me.pci.Size = New System.Drawing.Size(22, 16)
        Me.pci.TabIndex = 1016
        Me.pci.Text = "01"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(8, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 16)
        Me.Label2.TabIndex = 1034
        Me.Label2.Text = "OPD No."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(8, 210)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(117, 16)
        Me.Label3.TabIndex = 1036
        Me.Label3.Text = "Doctor Incharge :"
        '
        'pph
        '
        Me.pph.AutoSize = True
        Me.pph.BackColor = System.Drawing.Color.Transparent
        Me.pph.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pph.ForeColor = System.Drawing.Color.Black
        Me.pph.Location = New System.Drawing.Point(142, 236)
        Me.pph.Name = "pph"
        Me.pph.Size = New System.Drawing.Size(22, 16)
        Me.pph.TabIndex = 1016
        Me.pph.Text = "01"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(8, 236)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 16)
        Me.Label5.TabIndex = 1036
        Me.Label5.Text = "Phone (Primary) :"
        '
        'pdoc
        '
        Me.pdoc.AutoSize = True
        Me.pdoc.BackColor = System.Drawing.Color.Transparent
        Me.pdoc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pdoc.ForeColor = System.Drawing.Color.Black
        Me.pdoc.Location = New System.Drawing.Point(142, 210)
        Me.pdoc.Name = "pdoc"
        Me.pdoc.Size = New System.Drawing.Size(22, 16)
        Me.pdoc.TabIndex = 1016
        Me.pdoc.Text = "01"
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
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 16)
        Me.Label6.TabIndex = 1034
        Me.Label6.Text = "Name :"
        '
        'PanelBottom
        '
        Me.PanelBottom.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PanelBottom.BackColor = System.Drawing.Color.Gainsboro
        Me.PanelBottom.Controls.Add(Me.Label29)
        Me.PanelBottom.Controls.Add(Me.Remarktxt)
        Me.PanelBottom.Controls.Add(Me.Button3)
        Me.PanelBottom.Controls.Add(Me.Button2)
        Me.PanelBottom.Controls.Add(Me.Button5)
        Me.PanelBottom.Location = New System.Drawing.Point(0, 577)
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
        Me.Remarktxt.TabIndex = 36
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Location = New System.Drawing.Point(11, 68)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(84, 23)
        Me.Button2.TabIndex = 37
        Me.Button2.Text = "New"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label9.Location = New System.Drawing.Point(0, 455)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(220, 16)
        Me.Label9.TabIndex = 1284
        Me.Label9.Text = "Refraction ( Current Prescription )"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label10.Location = New System.Drawing.Point(4, 287)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(202, 16)
        Me.Label10.TabIndex = 1285
        Me.Label10.Text = "Vision ( Previous Prescription )"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.DimGray
        Me.Label8.Location = New System.Drawing.Point(246, 289)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 15)
        Me.Label8.TabIndex = 1282
        Me.Label8.Text = "Previous History:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(69, 322)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 15)
        Me.Label4.TabIndex = 426
        Me.Label4.Text = "Glassess"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(129, 400)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 15)
        Me.Label11.TabIndex = 426
        Me.Label11.Text = "CLYL."
        '
        'Recyltxt
        '
        Me.Recyltxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Recyltxt.Location = New System.Drawing.Point(125, 418)
        Me.Recyltxt.Name = "Recyltxt"
        Me.Recyltxt.Size = New System.Drawing.Size(47, 22)
        Me.Recyltxt.TabIndex = 3
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(194, 400)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 15)
        Me.Label13.TabIndex = 426
        Me.Label13.Text = "Axis."
        '
        'Reaxistxt
        '
        Me.Reaxistxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reaxistxt.Location = New System.Drawing.Point(178, 418)
        Me.Reaxistxt.Name = "Reaxistxt"
        Me.Reaxistxt.Size = New System.Drawing.Size(58, 22)
        Me.Reaxistxt.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(245, 400)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 15)
        Me.Label14.TabIndex = 426
        Me.Label14.Text = "Vision"
        '
        'REvision
        '
        Me.REvision.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REvision.Location = New System.Drawing.Point(242, 418)
        Me.REvision.Name = "REvision"
        Me.REvision.Size = New System.Drawing.Size(47, 22)
        Me.REvision.TabIndex = 5
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(300, 400)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(47, 15)
        Me.Label15.TabIndex = 426
        Me.Label15.Text = "AddNo."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(362, 400)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 15)
        Me.Label16.TabIndex = 426
        Me.Label16.Text = "Vision"
        '
        'REAddontxt
        '
        Me.REAddontxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REAddontxt.Location = New System.Drawing.Point(295, 418)
        Me.REAddontxt.Name = "REAddontxt"
        Me.REAddontxt.Size = New System.Drawing.Size(58, 22)
        Me.REAddontxt.TabIndex = 6
        '
        'RevissionII
        '
        Me.RevissionII.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RevissionII.Location = New System.Drawing.Point(359, 418)
        Me.RevissionII.Name = "RevissionII"
        Me.RevissionII.Size = New System.Drawing.Size(47, 22)
        Me.RevissionII.TabIndex = 7
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(194, 476)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 15)
        Me.Label17.TabIndex = 426
        Me.Label17.Text = "Axis."
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(300, 476)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(47, 15)
        Me.Label18.TabIndex = 426
        Me.Label18.Text = "AddNo."
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(362, 476)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(41, 15)
        Me.Label20.TabIndex = 426
        Me.Label20.Text = "Vision"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(129, 476)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(40, 15)
        Me.Label21.TabIndex = 426
        Me.Label21.Text = "CLYL."
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(245, 476)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 15)
        Me.Label22.TabIndex = 426
        Me.Label22.Text = "Vision"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(79, 476)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(35, 15)
        Me.Label23.TabIndex = 426
        Me.Label23.Text = "SPH."
        '
        'RDisVisiontxt
        '
        Me.RDisVisiontxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDisVisiontxt.Location = New System.Drawing.Point(359, 494)
        Me.RDisVisiontxt.Name = "RDisVisiontxt"
        Me.RDisVisiontxt.Size = New System.Drawing.Size(47, 22)
        Me.RDisVisiontxt.TabIndex = 13
        '
        'RDisVissiontxt
        '
        Me.RDisVissiontxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDisVissiontxt.Location = New System.Drawing.Point(242, 494)
        Me.RDisVissiontxt.Name = "RDisVissiontxt"
        Me.RDisVissiontxt.Size = New System.Drawing.Size(47, 22)
        Me.RDisVissiontxt.TabIndex = 11
        '
        'RDisCyltxt
        '
        Me.RDisCyltxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDisCyltxt.Location = New System.Drawing.Point(125, 494)
        Me.RDisCyltxt.Name = "RDisCyltxt"
        Me.RDisCyltxt.Size = New System.Drawing.Size(47, 22)
        Me.RDisCyltxt.TabIndex = 9
        '
        'RDisSPHtxt
        '
        Me.RDisSPHtxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDisSPHtxt.Location = New System.Drawing.Point(72, 494)
        Me.RDisSPHtxt.Name = "RDisSPHtxt"
        Me.RDisSPHtxt.Size = New System.Drawing.Size(47, 22)
        Me.RDisSPHtxt.TabIndex = 8
        '
        'RNeaVisionII
        '
        Me.RNeaVisionII.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RNeaVisionII.Location = New System.Drawing.Point(359, 522)
        Me.RNeaVisionII.Name = "RNeaVisionII"
        Me.RNeaVisionII.Size = New System.Drawing.Size(47, 22)
        Me.RNeaVisionII.TabIndex = 17
        '
        'RNeaVision
        '
        Me.RNeaVision.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RNeaVision.Location = New System.Drawing.Point(242, 522)
        Me.RNeaVision.Name = "RNeaVision"
        Me.RNeaVision.Size = New System.Drawing.Size(47, 22)
        Me.RNeaVision.TabIndex = 16
        '
        'RNeaCYLtxt
        '
        Me.RNeaCYLtxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RNeaCYLtxt.Location = New System.Drawing.Point(125, 522)
        Me.RNeaCYLtxt.Name = "RNeaCYLtxt"
        Me.RNeaCYLtxt.Size = New System.Drawing.Size(47, 22)
        Me.RNeaCYLtxt.TabIndex = 15
        '
        'RNeaSPHtxt
        '
        Me.RNeaSPHtxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RNeaSPHtxt.Location = New System.Drawing.Point(72, 522)
        Me.RNeaSPHtxt.Name = "RNeaSPHtxt"
        Me.RNeaSPHtxt.Size = New System.Drawing.Size(47, 22)
        Me.RNeaSPHtxt.TabIndex = 14
        '
        'DisAxis
        '
        Me.DisAxis.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisAxis.Location = New System.Drawing.Point(178, 495)
        Me.DisAxis.Multiline = True
        Me.DisAxis.Name = "DisAxis"
        Me.DisAxis.Size = New System.Drawing.Size(58, 49)
        Me.DisAxis.TabIndex = 10
        '
        'RDisAddNotxt
        '
        Me.RDisAddNotxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RDisAddNotxt.Location = New System.Drawing.Point(295, 494)
        Me.RDisAddNotxt.Multiline = True
        Me.RDisAddNotxt.Name = "RDisAddNotxt"
        Me.RDisAddNotxt.Size = New System.Drawing.Size(58, 49)
        Me.RDisAddNotxt.TabIndex = 12
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(5, 498)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(62, 15)
        Me.Label24.TabIndex = 426
        Me.Label24.Text = "Distance :"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(27, 526)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 15)
        Me.Label26.TabIndex = 426
        Me.Label26.Text = "Near :"
        '
        'RPrism
        '
        Me.RPrism.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RPrism.Location = New System.Drawing.Point(72, 550)
        Me.RPrism.Name = "RPrism"
        Me.RPrism.Size = New System.Drawing.Size(334, 22)
        Me.RPrism.TabIndex = 18
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(21, 554)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(46, 15)
        Me.Label27.TabIndex = 426
        Me.Label27.Text = "Prism :"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(69, 375)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(68, 16)
        Me.Label28.TabIndex = 1285
        Me.Label28.Text = "Right Eye"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(549, 477)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(32, 15)
        Me.Label30.TabIndex = 426
        Me.Label30.Text = "Axis."
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(549, 401)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(32, 15)
        Me.Label31.TabIndex = 426
        Me.Label31.Text = "Axis."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(655, 477)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(47, 15)
        Me.Label32.TabIndex = 426
        Me.Label32.Text = "AddNo."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(655, 401)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(47, 15)
        Me.Label33.TabIndex = 426
        Me.Label33.Text = "AddNo."
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(717, 401)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(41, 15)
        Me.Label34.TabIndex = 426
        Me.Label34.Text = "Vision"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(717, 477)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 15)
        Me.Label35.TabIndex = 426
        Me.Label35.Text = "Vision"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(484, 401)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(40, 15)
        Me.Label36.TabIndex = 426
        Me.Label36.Text = "CLYL."
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(484, 477)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 15)
        Me.Label37.TabIndex = 426
        Me.Label37.Text = "CLYL."
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(600, 401)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(41, 15)
        Me.Label38.TabIndex = 426
        Me.Label38.Text = "Vision"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(600, 477)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(41, 15)
        Me.Label39.TabIndex = 426
        Me.Label39.Text = "Vision"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(434, 401)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(35, 15)
        Me.Label40.TabIndex = 426
        Me.Label40.Text = "SPH."
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(434, 477)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(35, 15)
        Me.Label41.TabIndex = 426
        Me.Label41.Text = "SPH."
        '
        'LEAddNotxt
        '
        Me.LEAddNotxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEAddNotxt.Location = New System.Drawing.Point(650, 419)
        Me.LEAddNotxt.Name = "LEAddNotxt"
        Me.LEAddNotxt.Size = New System.Drawing.Size(58, 22)
        Me.LEAddNotxt.TabIndex = 23
        '
        'LEAxistxt
        '
        Me.LEAxistxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEAxistxt.Location = New System.Drawing.Point(533, 419)
        Me.LEAxistxt.Name = "LEAxistxt"
        Me.LEAxistxt.Size = New System.Drawing.Size(58, 22)
        Me.LEAxistxt.TabIndex = 21
        '
        'LNeaVisionIItxt
        '
        Me.LNeaVisionIItxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNeaVisionIItxt.Location = New System.Drawing.Point(714, 523)
        Me.LNeaVisionIItxt.Name = "LNeaVisionIItxt"
        Me.LNeaVisionIItxt.Size = New System.Drawing.Size(47, 22)
        Me.LNeaVisionIItxt.TabIndex = 34
        '
        'LDisVisionII
        '
        Me.LDisVisionII.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDisVisionII.Location = New System.Drawing.Point(714, 495)
        Me.LDisVisionII.Name = "LDisVisionII"
        Me.LDisVisionII.Size = New System.Drawing.Size(47, 22)
        Me.LDisVisionII.TabIndex = 30
        '
        'LEVisionII
        '
        Me.LEVisionII.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEVisionII.Location = New System.Drawing.Point(714, 419)
        Me.LEVisionII.Name = "LEVisionII"
        Me.LEVisionII.Size = New System.Drawing.Size(47, 22)
        Me.LEVisionII.TabIndex = 24
        '
        'LNeaVisontxt
        '
        Me.LNeaVisontxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNeaVisontxt.Location = New System.Drawing.Point(597, 523)
        Me.LNeaVisontxt.Name = "LNeaVisontxt"
        Me.LNeaVisontxt.Size = New System.Drawing.Size(47, 22)
        Me.LNeaVisontxt.TabIndex = 33
        '
        'LDisVision
        '
        Me.LDisVision.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDisVision.Location = New System.Drawing.Point(597, 495)
        Me.LDisVision.Name = "LDisVision"
        Me.LDisVision.Size = New System.Drawing.Size(47, 22)
        Me.LDisVision.TabIndex = 28
        '
        'LEVissiontxt
        '
        Me.LEVissiontxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEVissiontxt.Location = New System.Drawing.Point(597, 419)
        Me.LEVissiontxt.Name = "LEVissiontxt"
        Me.LEVissiontxt.Size = New System.Drawing.Size(47, 22)
        Me.LEVissiontxt.TabIndex = 22
        '
        'LNeaCYLtxt
        '
        Me.LNeaCYLtxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNeaCYLtxt.Location = New System.Drawing.Point(480, 523)
        Me.LNeaCYLtxt.Name = "LNeaCYLtxt"
        Me.LNeaCYLtxt.Size = New System.Drawing.Size(47, 22)
        Me.LNeaCYLtxt.TabIndex = 32
        '
        'LDisCYLtxt
        '
        Me.LDisCYLtxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDisCYLtxt.Location = New System.Drawing.Point(480, 495)
        Me.LDisCYLtxt.Name = "LDisCYLtxt"
        Me.LDisCYLtxt.Size = New System.Drawing.Size(47, 22)
        Me.LDisCYLtxt.TabIndex = 26
        '
        'LECyltxt
        '
        Me.LECyltxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LECyltxt.Location = New System.Drawing.Point(480, 419)
        Me.LECyltxt.Name = "LECyltxt"
        Me.LECyltxt.Size = New System.Drawing.Size(47, 22)
        Me.LECyltxt.TabIndex = 20
        '
        'LNeaSPHtxt
        '
        Me.LNeaSPHtxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LNeaSPHtxt.Location = New System.Drawing.Point(427, 523)
        Me.LNeaSPHtxt.Name = "LNeaSPHtxt"
        Me.LNeaSPHtxt.Size = New System.Drawing.Size(47, 22)
        Me.LNeaSPHtxt.TabIndex = 31
        '
        'LPrism
        '
        Me.LPrism.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LPrism.Location = New System.Drawing.Point(427, 551)
        Me.LPrism.Name = "LPrism"
        Me.LPrism.Size = New System.Drawing.Size(334, 22)
        Me.LPrism.TabIndex = 35
        '
        'LDisSPHtxt
        '
        Me.LDisSPHtxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDisSPHtxt.Location = New System.Drawing.Point(427, 495)
        Me.LDisSPHtxt.Name = "LDisSPHtxt"
        Me.LDisSPHtxt.Size = New System.Drawing.Size(47, 22)
        Me.LDisSPHtxt.TabIndex = 25
        '
        'LEsphtxt
        '
        Me.LEsphtxt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LEsphtxt.Location = New System.Drawing.Point(427, 419)
        Me.LEsphtxt.Name = "LEsphtxt"
        Me.LEsphtxt.Size = New System.Drawing.Size(47, 22)
        Me.LEsphtxt.TabIndex = 19
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(424, 376)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(59, 16)
        Me.Label42.TabIndex = 1285
        Me.Label42.Text = "Left Eye"
        '
        'LDisAxistxt
        '
        Me.LDisAxistxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDisAxistxt.Location = New System.Drawing.Point(533, 496)
        Me.LDisAxistxt.Multiline = True
        Me.LDisAxistxt.Name = "LDisAxistxt"
        Me.LDisAxistxt.Size = New System.Drawing.Size(58, 49)
        Me.LDisAxistxt.TabIndex = 27
        '
        'LDisAddontxt
        '
        Me.LDisAddontxt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LDisAddontxt.Location = New System.Drawing.Point(650, 495)
        Me.LDisAddontxt.Multiline = True
        Me.LDisAddontxt.Name = "LDisAddontxt"
        Me.LDisAddontxt.Size = New System.Drawing.Size(58, 49)
        Me.LDisAddontxt.TabIndex = 29
        '
        'PviewTableAdapter
        '
        Me.PviewTableAdapter.ClearBeforeFill = True
        '
        'GeneralExamination
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = Global.VeldaBex.My.Resources.Resources.BG02
        Me.ClientSize = New System.Drawing.Size(1036, 673)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.LDisAddontxt)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.LDisAxistxt)
        Me.Controls.Add(Me.RDisAddNotxt)
        Me.Controls.Add(Me.DisAxis)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.PanelTop)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.LDisSPHtxt)
        Me.Controls.Add(Me.LEsphtxt)
        Me.Controls.Add(Me.LPrism)
        Me.Controls.Add(Me.Resphtxt)
        Me.Controls.Add(Me.Glasscmb)
        Me.Controls.Add(Me.RDisSPHtxt)
        Me.Controls.Add(Me.LECyltxt)
        Me.Controls.Add(Me.LNeaSPHtxt)
        Me.Controls.Add(Me.RPrism)
        Me.Controls.Add(Me.RNeaSPHtxt)
        Me.Controls.Add(Me.LDisCYLtxt)
        Me.Controls.Add(Me.Recyltxt)
        Me.Controls.Add(Me.LNeaCYLtxt)
        Me.Controls.Add(Me.RDisCyltxt)
        Me.Controls.Add(Me.LEVissiontxt)
        Me.Controls.Add(Me.RNeaCYLtxt)
        Me.Controls.Add(Me.LDisVision)
        Me.Controls.Add(Me.REvision)
        Me.Controls.Add(Me.LNeaVisontxt)
        Me.Controls.Add(Me.RDisVissiontxt)
        Me.Controls.Add(Me.LEVisionII)
        Me.Controls.Add(Me.RNeaVision)
        Me.Controls.Add(Me.LDisVisionII)
        Me.Controls.Add(Me.RevissionII)
        Me.Controls.Add(Me.LNeaVisionIItxt)
        Me.Controls.Add(Me.RDisVisiontxt)
        Me.Controls.Add(Me.LEAxistxt)
        Me.Controls.Add(Me.RNeaVisionII)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.LEAddNotxt)
        Me.Controls.Add(Me.Reaxistxt)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.REAddontxt)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label13)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GeneralExamination"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "  General Examination"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.POP.ResumeLayout(False)
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.PanelBottom.ResumeLayout(False)
        Me.PanelBottom.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Resphtxt As System.Windows.Forms.TextBox
    Friend WithEvents Glasscmb As System.Windows.Forms.ComboBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents PviewTableAdapter As VeldaBex.OPDDataSetTableAdapters.PviewTableAdapter
    Friend WithEvents PB As System.Windows.Forms.BindingSource
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents POP As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteEntryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents OPDIDL As System.Windows.Forms.Label
    Friend WithEvents GEVisitHistory As System.Windows.Forms.TreeView
    Friend WithEvents pn As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pci As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pph As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pdoc As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Recyltxt As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Reaxistxt As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents REvision As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents REAddontxt As System.Windows.Forms.TextBox
    Friend WithEvents RevissionII As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents RDisVisiontxt As System.Windows.Forms.TextBox
    Friend WithEvents RDisVissiontxt As System.Windows.Forms.TextBox
    Friend WithEvents RDisCyltxt As System.Windows.Forms.TextBox
    Friend WithEvents RDisSPHtxt As System.Windows.Forms.TextBox
    Friend WithEvents RNeaVisionII As System.Windows.Forms.TextBox
    Friend WithEvents RNeaVision As System.Windows.Forms.TextBox
    Friend WithEvents RNeaCYLtxt As System.Windows.Forms.TextBox
    Friend WithEvents RNeaSPHtxt As System.Windows.Forms.TextBox
    Friend WithEvents DisAxis As System.Windows.Forms.TextBox
    Friend WithEvents RDisAddNotxt As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents RPrism As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Remarktxt As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents LEAddNotxt As System.Windows.Forms.TextBox
    Friend WithEvents LEAxistxt As System.Windows.Forms.TextBox
    Friend WithEvents LNeaVisionIItxt As System.Windows.Forms.TextBox
    Friend WithEvents LDisVisionII As System.Windows.Forms.TextBox
    Friend WithEvents LEVisionII As System.Windows.Forms.TextBox
    Friend WithEvents LNeaVisontxt As System.Windows.Forms.TextBox
    Friend WithEvents LDisVision As System.Windows.Forms.TextBox
    Friend WithEvents LEVissiontxt As System.Windows.Forms.TextBox
    Friend WithEvents LNeaCYLtxt As System.Windows.Forms.TextBox
    Friend WithEvents LDisCYLtxt As System.Windows.Forms.TextBox
    Friend WithEvents LECyltxt As System.Windows.Forms.TextBox
    Friend WithEvents LNeaSPHtxt As System.Windows.Forms.TextBox
    Friend WithEvents LPrism As System.Windows.Forms.TextBox
    Friend WithEvents LDisSPHtxt As System.Windows.Forms.TextBox
    Friend WithEvents LEsphtxt As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents LDisAxistxt As System.Windows.Forms.TextBox
    Friend WithEvents LDisAddontxt As System.Windows.Forms.TextBox
End Class
