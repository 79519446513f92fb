<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeflectionCalc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeflectionCalc))
        Me.ProfilePartNo = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ProfileCallout = New System.Windows.Forms.TextBox()
        Me.ProfileLength = New System.Windows.Forms.GroupBox()
        Me.LengthProm = New System.Windows.Forms.TextBox()
        Me.ProLength = New System.Windows.Forms.TextBox()
        Me.ProUOM = New System.Windows.Forms.ComboBox()
        Me.Load = New System.Windows.Forms.GroupBox()
        Me.ULoadtoN = New System.Windows.Forms.TextBox()
        Me.ULoadNm = New System.Windows.Forms.TextBox()
        Me.CLoadN = New System.Windows.Forms.TextBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ULoadUOM = New System.Windows.Forms.ComboBox()
        Me.ULoad = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CLoadUOM = New System.Windows.Forms.ComboBox()
        Me.CLoad = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Pro_Mass_mm = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tall = New System.Windows.Forms.TextBox()
        Me.Narrow = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NS_MOI_mm = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ProWeightmm = New System.Windows.Forms.TextBox()
        Me.ProWeightin = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TSProp = New System.Windows.Forms.Label()
        Me.NSProp = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TS_MOI_mm = New System.Windows.Forms.TextBox()
        Me.TS_MOI_in = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.ProfileProp = New System.Windows.Forms.GroupBox()
        Me.NSPropi2 = New System.Windows.Forms.Label()
        Me.NSPropi = New System.Windows.Forms.Label()
        Me.NSPropm2 = New System.Windows.Forms.Label()
        Me.NSPropm = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TSBeamFixBDefm = New System.Windows.Forms.TextBox()
        Me.NSBeamFixBDefm = New System.Windows.Forms.TextBox()
        Me.TotalWeightStr = New System.Windows.Forms.TextBox()
        Me.NSBeamFixDefm = New System.Windows.Forms.TextBox()
        Me.TotalWeight = New System.Windows.Forms.TextBox()
        Me.TSBeamFixDefm = New System.Windows.Forms.TextBox()
        Me.NSBeamDefm = New System.Windows.Forms.TextBox()
        Me.TSBeamDefm = New System.Windows.Forms.TextBox()
        Me.NS_MOI_in = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Deflection = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NSFixedBConDefm = New System.Windows.Forms.TextBox()
        Me.NSFixedBUniDefm = New System.Windows.Forms.TextBox()
        Me.TSFixedBUniDefm = New System.Windows.Forms.TextBox()
        Me.TSFixedBConDefm = New System.Windows.Forms.TextBox()
        Me.NSDefFBi = New System.Windows.Forms.TextBox()
        Me.NSDefFBm = New System.Windows.Forms.TextBox()
        Me.TSDefFBi = New System.Windows.Forms.TextBox()
        Me.TSDefFBm = New System.Windows.Forms.TextBox()
        Me.CombineNFB = New System.Windows.Forms.TextBox()
        Me.CombineTFB = New System.Windows.Forms.TextBox()
        Me.CombineNF = New System.Windows.Forms.TextBox()
        Me.CombineNS = New System.Windows.Forms.TextBox()
        Me.CombineTF = New System.Windows.Forms.TextBox()
        Me.CombineTS = New System.Windows.Forms.TextBox()
        Me.NSFixedUniDefm = New System.Windows.Forms.TextBox()
        Me.TSFixedUniDefm = New System.Windows.Forms.TextBox()
        Me.NSFixedConDefm = New System.Windows.Forms.TextBox()
        Me.TSFixedConDefm = New System.Windows.Forms.TextBox()
        Me.NSSupportUniDefm = New System.Windows.Forms.TextBox()
        Me.NSSupportConDefm = New System.Windows.Forms.TextBox()
        Me.TSSupportUniDefm = New System.Windows.Forms.TextBox()
        Me.TSSupportConDefm = New System.Windows.Forms.TextBox()
        Me.NSDefFi = New System.Windows.Forms.TextBox()
        Me.NSDefFm = New System.Windows.Forms.TextBox()
        Me.TSDefFi = New System.Windows.Forms.TextBox()
        Me.TSDefFm = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.NSDefSi = New System.Windows.Forms.TextBox()
        Me.NSDefSm = New System.Windows.Forms.TextBox()
        Me.TSDefSi = New System.Windows.Forms.TextBox()
        Me.TSDefSm = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.NSDef = New System.Windows.Forms.Label()
        Me.TSDef = New System.Windows.Forms.Label()
        Me.TSNS = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.HelpButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.ExtLength = New System.Windows.Forms.TextBox()
        Me.ResetButton = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.NSStrSi = New System.Windows.Forms.TextBox()
        Me.TSStrFm = New System.Windows.Forms.TextBox()
        Me.NSStrSm = New System.Windows.Forms.TextBox()
        Me.TSStrFi = New System.Windows.Forms.TextBox()
        Me.TSStrSi = New System.Windows.Forms.TextBox()
        Me.NSStrFm = New System.Windows.Forms.TextBox()
        Me.TSStrSm = New System.Windows.Forms.TextBox()
        Me.NSStrFi = New System.Windows.Forms.TextBox()
        Me.NSStress = New System.Windows.Forms.Label()
        Me.TSStress = New System.Windows.Forms.Label()
        Me.TSSupportConStrm = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.NSSupportConStrm = New System.Windows.Forms.TextBox()
        Me.TSFixedConStrm = New System.Windows.Forms.TextBox()
        Me.TSSupportUniStrm = New System.Windows.Forms.TextBox()
        Me.NSFixedConStrm = New System.Windows.Forms.TextBox()
        Me.TSFixedUniStrm = New System.Windows.Forms.TextBox()
        Me.TSBeamStrm = New System.Windows.Forms.TextBox()
        Me.TSBeamFixedStrm = New System.Windows.Forms.TextBox()
        Me.NSSupportUniStrm = New System.Windows.Forms.TextBox()
        Me.NSFixedUniStrm = New System.Windows.Forms.TextBox()
        Me.NSBeamStrm = New System.Windows.Forms.TextBox()
        Me.BadStr = New System.Windows.Forms.Label()
        Me.NSBeamFixedStrm = New System.Windows.Forms.TextBox()
        Me.GoodStr = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CombineStrTS = New System.Windows.Forms.TextBox()
        Me.CombineStrTF = New System.Windows.Forms.TextBox()
        Me.CombineStrNS = New System.Windows.Forms.TextBox()
        Me.CombineStrNF = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CombineStrTFB = New System.Windows.Forms.TextBox()
        Me.CombineStrNFB = New System.Windows.Forms.TextBox()
        Me.TSFixedBConStrm = New System.Windows.Forms.TextBox()
        Me.TSFixedBUniStrm = New System.Windows.Forms.TextBox()
        Me.NSFixedBConStrm = New System.Windows.Forms.TextBox()
        Me.NSFixedBUniStrm = New System.Windows.Forms.TextBox()
        Me.TSBeamFixedBStrm = New System.Windows.Forms.TextBox()
        Me.Stress = New System.Windows.Forms.GroupBox()
        Me.NSStrFBi = New System.Windows.Forms.TextBox()
        Me.NSStrFBm = New System.Windows.Forms.TextBox()
        Me.TSStrFBi = New System.Windows.Forms.TextBox()
        Me.TSStrFBm = New System.Windows.Forms.TextBox()
        Me.NSBeamFixedBStrm = New System.Windows.Forms.TextBox()
        Me.GroupBox1.SuspendLayout()
        Me.ProfileLength.SuspendLayout()
        Me.Load.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProfileProp.SuspendLayout()
        Me.Deflection.SuspendLayout()
        CType(Me.TSNS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stress.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProfilePartNo
        '
        Me.ProfilePartNo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProfilePartNo.FormattingEnabled = True
        Me.ProfilePartNo.Items.AddRange(New Object() {"10-016", "10-036", "10-040", "10-043", "10-044", "10-045", "10-080", "10-081", "10-088", "10-120", "10-140", "10-1515", "10-1530", "10-1543", "10-1560", "10-1591", "10-1592", "10-1593", "10-1594", "10-160", "10-161", "10-164", "10-180", "10-240", "10-3030", "10-340", "10-380", "10-440", "10-540", "10-680", "11-040", "11-056", "11-080", "11-084", "11-088", "11-089", "11-100", "11-122", "11-128", "11-140", "11-1515", "11-1530", "11-160", "11-3030", "11-540", "12-020", "12-028", "12-030", "12-033", "12-034", "12-040", "12-044", "12-056", "12-060", "12-1010", "12-1020", "12-120", "12-124", "12-128", "12-1515", "12-1530", "12-2020", "12-228", "12-328", "12-428", "12-628", "12-728"})
        Me.ProfilePartNo.Location = New System.Drawing.Point(6, 21)
        Me.ProfilePartNo.Name = "ProfilePartNo"
        Me.ProfilePartNo.Size = New System.Drawing.Size(80, 24)
        Me.ProfilePartNo.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ProfileCallout)
        Me.GroupBox1.Controls.Add(Me.ProfilePartNo)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(310, 54)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "1 - Select a Profile"
        '
        'ProfileCallout
        '
        Me.ProfileCallout.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ProfileCallout.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ProfileCallout.Location = New System.Drawing.Point(92, 24)
        Me.ProfileCallout.MaximumSize = New System.Drawing.Size(211, 24)
        Me.ProfileCallout.MinimumSize = New System.Drawing.Size(211, 24)
        Me.ProfileCallout.Name = "ProfileCallout"
        Me.ProfileCallout.ReadOnly = True
        Me.ProfileCallout.Size = New System.Drawing.Size(211, 15)
        Me.ProfileCallout.TabIndex = 3
        Me.ProfileCallout.TabStop = False
        '
        'ProfileLength
        '
        Me.ProfileLength.Controls.Add(Me.LengthProm)
        Me.ProfileLength.Controls.Add(Me.ProLength)
        Me.ProfileLength.Controls.Add(Me.ProUOM)
        Me.ProfileLength.Location = New System.Drawing.Point(12, 72)
        Me.ProfileLength.Name = "ProfileLength"
        Me.ProfileLength.Size = New System.Drawing.Size(310, 54)
        Me.ProfileLength.TabIndex = 2
        Me.ProfileLength.TabStop = False
        Me.ProfileLength.Text = "2 - Enter Profile Length"
        '
        'LengthProm
        '
        Me.LengthProm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.LengthProm.Location = New System.Drawing.Point(187, 19)
        Me.LengthProm.Name = "LengthProm"
        Me.LengthProm.Size = New System.Drawing.Size(100, 22)
        Me.LengthProm.TabIndex = 4
        Me.LengthProm.Visible = False
        '
        'ProLength
        '
        Me.ProLength.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProLength.Location = New System.Drawing.Point(6, 19)
        Me.ProLength.MaximumSize = New System.Drawing.Size(100, 24)
        Me.ProLength.Name = "ProLength"
        Me.ProLength.Size = New System.Drawing.Size(100, 22)
        Me.ProLength.TabIndex = 3
        Me.ProLength.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ProUOM
        '
        Me.ProUOM.BackColor = System.Drawing.SystemColors.Window
        Me.ProUOM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ProUOM.FormattingEnabled = True
        Me.ProUOM.Items.AddRange(New Object() {"mm", "meter", "inch", "foot"})
        Me.ProUOM.Location = New System.Drawing.Point(112, 19)
        Me.ProUOM.Name = "ProUOM"
        Me.ProUOM.Size = New System.Drawing.Size(62, 24)
        Me.ProUOM.TabIndex = 3
        '
        'Load
        '
        Me.Load.Controls.Add(Me.ULoadtoN)
        Me.Load.Controls.Add(Me.ULoadNm)
        Me.Load.Controls.Add(Me.CLoadN)
        Me.Load.Controls.Add(Me.PictureBox4)
        Me.Load.Controls.Add(Me.PictureBox3)
        Me.Load.Controls.Add(Me.PictureBox2)
        Me.Load.Controls.Add(Me.PictureBox1)
        Me.Load.Controls.Add(Me.ULoadUOM)
        Me.Load.Controls.Add(Me.ULoad)
        Me.Load.Controls.Add(Me.Label7)
        Me.Load.Controls.Add(Me.CLoadUOM)
        Me.Load.Controls.Add(Me.CLoad)
        Me.Load.Controls.Add(Me.Label6)
        Me.Load.Location = New System.Drawing.Point(12, 132)
        Me.Load.Name = "Load"
        Me.Load.Size = New System.Drawing.Size(310, 226)
        Me.Load.TabIndex = 3
        Me.Load.TabStop = False
        Me.Load.Text = "3 - Define the Load"
        '
        'ULoadtoN
        '
        Me.ULoadtoN.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ULoadtoN.Location = New System.Drawing.Point(187, 140)
        Me.ULoadtoN.Name = "ULoadtoN"
        Me.ULoadtoN.Size = New System.Drawing.Size(57, 22)
        Me.ULoadtoN.TabIndex = 12
        Me.ULoadtoN.Visible = False
        '
        'ULoadNm
        '
        Me.ULoadNm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ULoadNm.Location = New System.Drawing.Point(249, 140)
        Me.ULoadNm.Name = "ULoadNm"
        Me.ULoadNm.Size = New System.Drawing.Size(54, 22)
        Me.ULoadNm.TabIndex = 11
        Me.ULoadNm.Visible = False
        '
        'CLoadN
        '
        Me.CLoadN.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CLoadN.Location = New System.Drawing.Point(203, 42)
        Me.CLoadN.Name = "CLoadN"
        Me.CLoadN.Size = New System.Drawing.Size(100, 22)
        Me.CLoadN.TabIndex = 10
        Me.CLoadN.Visible = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox4.BackgroundImage = My.Resources.Resources.Def_LoadU2
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(143, 170)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(126, 46)
        Me.PictureBox4.TabIndex = 9
        Me.PictureBox4.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.Def_LoadU1
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(10, 170)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(126, 46)
        Me.PictureBox3.TabIndex = 8
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.Def_LoadC2
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(143, 72)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(126, 46)
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Def_LoadC1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(10, 72)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(126, 46)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'ULoadUOM
        '
        Me.ULoadUOM.FormattingEnabled = True
        Me.ULoadUOM.Items.AddRange(New Object() {"N/m", "kg/m", "lb/ft"})
        Me.ULoadUOM.Location = New System.Drawing.Point(116, 140)
        Me.ULoadUOM.Name = "ULoadUOM"
        Me.ULoadUOM.Size = New System.Drawing.Size(62, 24)
        Me.ULoadUOM.TabIndex = 5
        '
        'ULoad
        '
        Me.ULoad.Location = New System.Drawing.Point(10, 140)
        Me.ULoad.Name = "ULoad"
        Me.ULoad.Size = New System.Drawing.Size(100, 22)
        Me.ULoad.TabIndex = 4
        Me.ULoad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(7, 121)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 16)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "Uniform Load"
        '
        'CLoadUOM
        '
        Me.CLoadUOM.FormattingEnabled = True
        Me.CLoadUOM.Items.AddRange(New Object() {"lb", "N", "kg"})
        Me.CLoadUOM.Location = New System.Drawing.Point(116, 42)
        Me.CLoadUOM.Name = "CLoadUOM"
        Me.CLoadUOM.Size = New System.Drawing.Size(62, 24)
        Me.CLoadUOM.TabIndex = 2
        '
        'CLoad
        '
        Me.CLoad.Location = New System.Drawing.Point(10, 42)
        Me.CLoad.Name = "CLoad"
        Me.CLoad.Size = New System.Drawing.Size(100, 22)
        Me.CLoad.TabIndex = 1
        Me.CLoad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(7, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(129, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Concentrated Load"
        '
        'Pro_Mass_mm
        '
        Me.Pro_Mass_mm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Pro_Mass_mm.Location = New System.Drawing.Point(12, 447)
        Me.Pro_Mass_mm.Name = "Pro_Mass_mm"
        Me.Pro_Mass_mm.Size = New System.Drawing.Size(100, 22)
        Me.Pro_Mass_mm.TabIndex = 6
        Me.Pro_Mass_mm.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(118, 450)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Profile Mass"
        Me.Label3.Visible = False
        '
        'Tall
        '
        Me.Tall.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Tall.Location = New System.Drawing.Point(12, 476)
        Me.Tall.Name = "Tall"
        Me.Tall.Size = New System.Drawing.Size(100, 22)
        Me.Tall.TabIndex = 10
        Me.Tall.Visible = False
        '
        'Narrow
        '
        Me.Narrow.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Narrow.Location = New System.Drawing.Point(12, 505)
        Me.Narrow.Name = "Narrow"
        Me.Narrow.Size = New System.Drawing.Size(100, 22)
        Me.Narrow.TabIndex = 11
        Me.Narrow.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(118, 479)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 16)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Tall Dimension"
        Me.Label4.Visible = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(118, 508)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(125, 16)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Narrow Dimension"
        Me.Label5.Visible = False
        '
        'NS_MOI_mm
        '
        Me.NS_MOI_mm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NS_MOI_mm.Location = New System.Drawing.Point(340, 79)
        Me.NS_MOI_mm.Name = "NS_MOI_mm"
        Me.NS_MOI_mm.ReadOnly = True
        Me.NS_MOI_mm.Size = New System.Drawing.Size(100, 22)
        Me.NS_MOI_mm.TabIndex = 15
        Me.NS_MOI_mm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(99, 16)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Profile Weight"
        '
        'ProWeightmm
        '
        Me.ProWeightmm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ProWeightmm.Location = New System.Drawing.Point(111, 24)
        Me.ProWeightmm.Name = "ProWeightmm"
        Me.ProWeightmm.ReadOnly = True
        Me.ProWeightmm.Size = New System.Drawing.Size(63, 22)
        Me.ProWeightmm.TabIndex = 1
        Me.ProWeightmm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ProWeightin
        '
        Me.ProWeightin.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ProWeightin.Location = New System.Drawing.Point(219, 24)
        Me.ProWeightin.Name = "ProWeightin"
        Me.ProWeightin.ReadOnly = True
        Me.ProWeightin.Size = New System.Drawing.Size(63, 22)
        Me.ProWeightin.TabIndex = 2
        Me.ProWeightin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(177, 24)
        Me.Label9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 16)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "kg/m"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(288, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 16)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "lb/ft"
        '
        'TSProp
        '
        Me.TSProp.AutoSize = True
        Me.TSProp.Location = New System.Drawing.Point(192, 58)
        Me.TSProp.Name = "TSProp"
        Me.TSProp.Size = New System.Drawing.Size(64, 16)
        Me.TSProp.TabIndex = 5
        Me.TSProp.Text = "Tall Side"
        '
        'NSProp
        '
        Me.NSProp.AutoSize = True
        Me.NSProp.Location = New System.Drawing.Point(345, 58)
        Me.NSProp.Name = "NSProp"
        Me.NSProp.Size = New System.Drawing.Size(87, 16)
        Me.NSProp.TabIndex = 6
        Me.NSProp.Text = "Narrow Side"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(48, 96)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 16)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Moment of Interia"
        '
        'TS_MOI_mm
        '
        Me.TS_MOI_mm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TS_MOI_mm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TS_MOI_mm.Location = New System.Drawing.Point(174, 79)
        Me.TS_MOI_mm.Name = "TS_MOI_mm"
        Me.TS_MOI_mm.ReadOnly = True
        Me.TS_MOI_mm.Size = New System.Drawing.Size(100, 22)
        Me.TS_MOI_mm.TabIndex = 8
        Me.TS_MOI_mm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TS_MOI_in
        '
        Me.TS_MOI_in.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TS_MOI_in.Location = New System.Drawing.Point(174, 108)
        Me.TS_MOI_in.Name = "TS_MOI_in"
        Me.TS_MOI_in.ReadOnly = True
        Me.TS_MOI_in.Size = New System.Drawing.Size(100, 22)
        Me.TS_MOI_in.TabIndex = 9
        Me.TS_MOI_in.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(277, 80)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 16)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "cm"
        '
        'ProfileProp
        '
        Me.ProfileProp.BackColor = System.Drawing.SystemColors.Control
        Me.ProfileProp.Controls.Add(Me.NSPropi2)
        Me.ProfileProp.Controls.Add(Me.NSPropi)
        Me.ProfileProp.Controls.Add(Me.NSPropm2)
        Me.ProfileProp.Controls.Add(Me.NSPropm)
        Me.ProfileProp.Controls.Add(Me.Label17)
        Me.ProfileProp.Controls.Add(Me.Label16)
        Me.ProfileProp.Controls.Add(Me.TSBeamFixBDefm)
        Me.ProfileProp.Controls.Add(Me.NSBeamFixBDefm)
        Me.ProfileProp.Controls.Add(Me.TotalWeightStr)
        Me.ProfileProp.Controls.Add(Me.NSBeamFixDefm)
        Me.ProfileProp.Controls.Add(Me.TotalWeight)
        Me.ProfileProp.Controls.Add(Me.TSBeamFixDefm)
        Me.ProfileProp.Controls.Add(Me.NSBeamDefm)
        Me.ProfileProp.Controls.Add(Me.TSBeamDefm)
        Me.ProfileProp.Controls.Add(Me.NS_MOI_in)
        Me.ProfileProp.Controls.Add(Me.NS_MOI_mm)
        Me.ProfileProp.Controls.Add(Me.Label13)
        Me.ProfileProp.Controls.Add(Me.Label12)
        Me.ProfileProp.Controls.Add(Me.TS_MOI_in)
        Me.ProfileProp.Controls.Add(Me.TS_MOI_mm)
        Me.ProfileProp.Controls.Add(Me.Label11)
        Me.ProfileProp.Controls.Add(Me.NSProp)
        Me.ProfileProp.Controls.Add(Me.TSProp)
        Me.ProfileProp.Controls.Add(Me.Label10)
        Me.ProfileProp.Controls.Add(Me.Label9)
        Me.ProfileProp.Controls.Add(Me.ProWeightin)
        Me.ProfileProp.Controls.Add(Me.ProWeightmm)
        Me.ProfileProp.Controls.Add(Me.Label8)
        Me.ProfileProp.Location = New System.Drawing.Point(329, 12)
        Me.ProfileProp.Name = "ProfileProp"
        Me.ProfileProp.Size = New System.Drawing.Size(506, 141)
        Me.ProfileProp.TabIndex = 14
        Me.ProfileProp.TabStop = False
        Me.ProfileProp.Text = "Profile Properties"
        '
        'NSPropi2
        '
        Me.NSPropi2.AutoSize = True
        Me.NSPropi2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NSPropi2.Location = New System.Drawing.Point(458, 110)
        Me.NSPropi2.Name = "NSPropi2"
        Me.NSPropi2.Size = New System.Drawing.Size(10, 11)
        Me.NSPropi2.TabIndex = 33
        Me.NSPropi2.Text = "4"
        '
        'NSPropi
        '
        Me.NSPropi.AutoSize = True
        Me.NSPropi.Location = New System.Drawing.Point(443, 111)
        Me.NSPropi.Margin = New System.Windows.Forms.Padding(0)
        Me.NSPropi.Name = "NSPropi"
        Me.NSPropi.Size = New System.Drawing.Size(20, 16)
        Me.NSPropi.TabIndex = 32
        Me.NSPropi.Text = "in"
        '
        'NSPropm2
        '
        Me.NSPropm2.AutoSize = True
        Me.NSPropm2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NSPropm2.Location = New System.Drawing.Point(465, 80)
        Me.NSPropm2.Name = "NSPropm2"
        Me.NSPropm2.Size = New System.Drawing.Size(10, 11)
        Me.NSPropm2.TabIndex = 31
        Me.NSPropm2.Text = "4"
        '
        'NSPropm
        '
        Me.NSPropm.AutoSize = True
        Me.NSPropm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NSPropm.Location = New System.Drawing.Point(443, 80)
        Me.NSPropm.Margin = New System.Windows.Forms.Padding(0)
        Me.NSPropm.Name = "NSPropm"
        Me.NSPropm.Size = New System.Drawing.Size(27, 16)
        Me.NSPropm.TabIndex = 30
        Me.NSPropm.Text = "cm"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(292, 110)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(10, 11)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "4"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(299, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(10, 11)
        Me.Label16.TabIndex = 26
        Me.Label16.Text = "4"
        '
        'TSBeamFixBDefm
        '
        Me.TSBeamFixBDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSBeamFixBDefm.Location = New System.Drawing.Point(422, 17)
        Me.TSBeamFixBDefm.Name = "TSBeamFixBDefm"
        Me.TSBeamFixBDefm.Size = New System.Drawing.Size(16, 22)
        Me.TSBeamFixBDefm.TabIndex = 28
        Me.TSBeamFixBDefm.Visible = False
        '
        'NSBeamFixBDefm
        '
        Me.NSBeamFixBDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSBeamFixBDefm.Location = New System.Drawing.Point(438, 17)
        Me.NSBeamFixBDefm.Name = "NSBeamFixBDefm"
        Me.NSBeamFixBDefm.Size = New System.Drawing.Size(16, 22)
        Me.NSBeamFixBDefm.TabIndex = 27
        Me.NSBeamFixBDefm.Visible = False
        '
        'TotalWeightStr
        '
        Me.TotalWeightStr.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TotalWeightStr.Location = New System.Drawing.Point(51, 52)
        Me.TotalWeightStr.Name = "TotalWeightStr"
        Me.TotalWeightStr.Size = New System.Drawing.Size(16, 22)
        Me.TotalWeightStr.TabIndex = 26
        Me.TotalWeightStr.Visible = False
        '
        'NSBeamFixDefm
        '
        Me.NSBeamFixDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSBeamFixDefm.Location = New System.Drawing.Point(400, 17)
        Me.NSBeamFixDefm.Name = "NSBeamFixDefm"
        Me.NSBeamFixDefm.Size = New System.Drawing.Size(16, 22)
        Me.NSBeamFixDefm.TabIndex = 26
        Me.NSBeamFixDefm.Visible = False
        '
        'TotalWeight
        '
        Me.TotalWeight.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TotalWeight.Location = New System.Drawing.Point(33, 52)
        Me.TotalWeight.Name = "TotalWeight"
        Me.TotalWeight.Size = New System.Drawing.Size(16, 22)
        Me.TotalWeight.TabIndex = 25
        Me.TotalWeight.Visible = False
        '
        'TSBeamFixDefm
        '
        Me.TSBeamFixDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSBeamFixDefm.Location = New System.Drawing.Point(384, 17)
        Me.TSBeamFixDefm.Name = "TSBeamFixDefm"
        Me.TSBeamFixDefm.Size = New System.Drawing.Size(16, 22)
        Me.TSBeamFixDefm.TabIndex = 25
        Me.TSBeamFixDefm.Visible = False
        '
        'NSBeamDefm
        '
        Me.NSBeamDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSBeamDefm.Location = New System.Drawing.Point(363, 17)
        Me.NSBeamDefm.Name = "NSBeamDefm"
        Me.NSBeamDefm.Size = New System.Drawing.Size(16, 22)
        Me.NSBeamDefm.TabIndex = 24
        Me.NSBeamDefm.Visible = False
        '
        'TSBeamDefm
        '
        Me.TSBeamDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSBeamDefm.Location = New System.Drawing.Point(348, 17)
        Me.TSBeamDefm.Name = "TSBeamDefm"
        Me.TSBeamDefm.Size = New System.Drawing.Size(16, 22)
        Me.TSBeamDefm.TabIndex = 19
        Me.TSBeamDefm.Visible = False
        '
        'NS_MOI_in
        '
        Me.NS_MOI_in.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NS_MOI_in.Location = New System.Drawing.Point(340, 108)
        Me.NS_MOI_in.Name = "NS_MOI_in"
        Me.NS_MOI_in.ReadOnly = True
        Me.NS_MOI_in.Size = New System.Drawing.Size(100, 22)
        Me.NS_MOI_in.TabIndex = 16
        Me.NS_MOI_in.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(277, 111)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 16)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "in"
        '
        'Deflection
        '
        Me.Deflection.Controls.Add(Me.Label2)
        Me.Deflection.Controls.Add(Me.NSFixedBConDefm)
        Me.Deflection.Controls.Add(Me.NSFixedBUniDefm)
        Me.Deflection.Controls.Add(Me.TSFixedBUniDefm)
        Me.Deflection.Controls.Add(Me.TSFixedBConDefm)
        Me.Deflection.Controls.Add(Me.NSDefFBi)
        Me.Deflection.Controls.Add(Me.NSDefFBm)
        Me.Deflection.Controls.Add(Me.TSDefFBi)
        Me.Deflection.Controls.Add(Me.TSDefFBm)
        Me.Deflection.Controls.Add(Me.CombineNFB)
        Me.Deflection.Controls.Add(Me.CombineTFB)
        Me.Deflection.Controls.Add(Me.CombineNF)
        Me.Deflection.Controls.Add(Me.CombineNS)
        Me.Deflection.Controls.Add(Me.CombineTF)
        Me.Deflection.Controls.Add(Me.CombineTS)
        Me.Deflection.Controls.Add(Me.NSFixedUniDefm)
        Me.Deflection.Controls.Add(Me.TSFixedUniDefm)
        Me.Deflection.Controls.Add(Me.NSFixedConDefm)
        Me.Deflection.Controls.Add(Me.TSFixedConDefm)
        Me.Deflection.Controls.Add(Me.NSSupportUniDefm)
        Me.Deflection.Controls.Add(Me.NSSupportConDefm)
        Me.Deflection.Controls.Add(Me.TSSupportUniDefm)
        Me.Deflection.Controls.Add(Me.TSSupportConDefm)
        Me.Deflection.Controls.Add(Me.NSDefFi)
        Me.Deflection.Controls.Add(Me.NSDefFm)
        Me.Deflection.Controls.Add(Me.TSDefFi)
        Me.Deflection.Controls.Add(Me.TSDefFm)
        Me.Deflection.Controls.Add(Me.Label25)
        Me.Deflection.Controls.Add(Me.NSDefSi)
        Me.Deflection.Controls.Add(Me.NSDefSm)
        Me.Deflection.Controls.Add(Me.TSDefSi)
        Me.Deflection.Controls.Add(Me.TSDefSm)
        Me.Deflection.Controls.Add(Me.Label18)
        Me.Deflection.Controls.Add(Me.NSDef)
        Me.Deflection.Controls.Add(Me.TSDef)
        Me.Deflection.Location = New System.Drawing.Point(329, 159)
        Me.Deflection.Name = "Deflection"
        Me.Deflection.Size = New System.Drawing.Size(506, 165)
        Me.Deflection.TabIndex = 15
        Me.Deflection.TabStop = False
        Me.Deflection.Text = "Maximum Deflection at Critical Point, mm [inch]"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(41, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(127, 16)
        Me.Label2.TabIndex = 54
        Me.Label2.Text = "Fixed at Both Ends"
        '
        'NSFixedBConDefm
        '
        Me.NSFixedBConDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSFixedBConDefm.Location = New System.Drawing.Point(469, 131)
        Me.NSFixedBConDefm.Name = "NSFixedBConDefm"
        Me.NSFixedBConDefm.Size = New System.Drawing.Size(16, 22)
        Me.NSFixedBConDefm.TabIndex = 62
        Me.NSFixedBConDefm.Visible = False
        '
        'NSFixedBUniDefm
        '
        Me.NSFixedBUniDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSFixedBUniDefm.Location = New System.Drawing.Point(484, 131)
        Me.NSFixedBUniDefm.Name = "NSFixedBUniDefm"
        Me.NSFixedBUniDefm.Size = New System.Drawing.Size(16, 22)
        Me.NSFixedBUniDefm.TabIndex = 61
        Me.NSFixedBUniDefm.Visible = False
        '
        'TSFixedBUniDefm
        '
        Me.TSFixedBUniDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSFixedBUniDefm.Location = New System.Drawing.Point(158, 109)
        Me.TSFixedBUniDefm.Name = "TSFixedBUniDefm"
        Me.TSFixedBUniDefm.Size = New System.Drawing.Size(16, 22)
        Me.TSFixedBUniDefm.TabIndex = 60
        Me.TSFixedBUniDefm.Visible = False
        '
        'TSFixedBConDefm
        '
        Me.TSFixedBConDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSFixedBConDefm.Location = New System.Drawing.Point(143, 109)
        Me.TSFixedBConDefm.Name = "TSFixedBConDefm"
        Me.TSFixedBConDefm.Size = New System.Drawing.Size(16, 22)
        Me.TSFixedBConDefm.TabIndex = 59
        Me.TSFixedBConDefm.Visible = False
        '
        'NSDefFBi
        '
        Me.NSDefFBi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSDefFBi.Location = New System.Drawing.Point(118, 89)
        Me.NSDefFBi.Name = "NSDefFBi"
        Me.NSDefFBi.Size = New System.Drawing.Size(16, 22)
        Me.NSDefFBi.TabIndex = 58
        Me.NSDefFBi.Visible = False
        '
        'NSDefFBm
        '
        Me.NSDefFBm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSDefFBm.Location = New System.Drawing.Point(118, 63)
        Me.NSDefFBm.Name = "NSDefFBm"
        Me.NSDefFBm.Size = New System.Drawing.Size(16, 22)
        Me.NSDefFBm.TabIndex = 57
        Me.NSDefFBm.Visible = False
        '
        'TSDefFBi
        '
        Me.TSDefFBi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSDefFBi.Location = New System.Drawing.Point(96, 89)
        Me.TSDefFBi.Name = "TSDefFBi"
        Me.TSDefFBi.Size = New System.Drawing.Size(16, 22)
        Me.TSDefFBi.TabIndex = 56
        Me.TSDefFBi.Visible = False
        '
        'TSDefFBm
        '
        Me.TSDefFBm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSDefFBm.Location = New System.Drawing.Point(96, 63)
        Me.TSDefFBm.Name = "TSDefFBm"
        Me.TSDefFBm.Size = New System.Drawing.Size(16, 22)
        Me.TSDefFBm.TabIndex = 55
        Me.TSDefFBm.Visible = False
        '
        'CombineNFB
        '
        Me.CombineNFB.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineNFB.Location = New System.Drawing.Point(340, 131)
        Me.CombineNFB.Name = "CombineNFB"
        Me.CombineNFB.ReadOnly = True
        Me.CombineNFB.Size = New System.Drawing.Size(129, 22)
        Me.CombineNFB.TabIndex = 53
        Me.CombineNFB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CombineTFB
        '
        Me.CombineTFB.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineTFB.Location = New System.Drawing.Point(174, 131)
        Me.CombineTFB.Name = "CombineTFB"
        Me.CombineTFB.ReadOnly = True
        Me.CombineTFB.Size = New System.Drawing.Size(129, 22)
        Me.CombineTFB.TabIndex = 52
        Me.CombineTFB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CombineNF
        '
        Me.CombineNF.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineNF.Location = New System.Drawing.Point(340, 85)
        Me.CombineNF.Name = "CombineNF"
        Me.CombineNF.ReadOnly = True
        Me.CombineNF.Size = New System.Drawing.Size(129, 22)
        Me.CombineNF.TabIndex = 51
        Me.CombineNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CombineNS
        '
        Me.CombineNS.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineNS.Location = New System.Drawing.Point(340, 40)
        Me.CombineNS.Name = "CombineNS"
        Me.CombineNS.ReadOnly = True
        Me.CombineNS.Size = New System.Drawing.Size(129, 22)
        Me.CombineNS.TabIndex = 50
        Me.CombineNS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CombineTF
        '
        Me.CombineTF.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineTF.Location = New System.Drawing.Point(174, 85)
        Me.CombineTF.Name = "CombineTF"
        Me.CombineTF.ReadOnly = True
        Me.CombineTF.Size = New System.Drawing.Size(129, 22)
        Me.CombineTF.TabIndex = 49
        Me.CombineTF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CombineTS
        '
        Me.CombineTS.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineTS.Location = New System.Drawing.Point(174, 40)
        Me.CombineTS.Name = "CombineTS"
        Me.CombineTS.ReadOnly = True
        Me.CombineTS.Size = New System.Drawing.Size(129, 22)
        Me.CombineTS.TabIndex = 48
        Me.CombineTS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NSFixedUniDefm
        '
        Me.NSFixedUniDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSFixedUniDefm.Location = New System.Drawing.Point(484, 85)
        Me.NSFixedUniDefm.Name = "NSFixedUniDefm"
        Me.NSFixedUniDefm.Size = New System.Drawing.Size(16, 22)
        Me.NSFixedUniDefm.TabIndex = 45
        Me.NSFixedUniDefm.Visible = False
        '
        'TSFixedUniDefm
        '
        Me.TSFixedUniDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSFixedUniDefm.Location = New System.Drawing.Point(143, 63)
        Me.TSFixedUniDefm.Name = "TSFixedUniDefm"
        Me.TSFixedUniDefm.Size = New System.Drawing.Size(16, 22)
        Me.TSFixedUniDefm.TabIndex = 46
        Me.TSFixedUniDefm.Visible = False
        '
        'NSFixedConDefm
        '
        Me.NSFixedConDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSFixedConDefm.Location = New System.Drawing.Point(469, 85)
        Me.NSFixedConDefm.Name = "NSFixedConDefm"
        Me.NSFixedConDefm.Size = New System.Drawing.Size(16, 22)
        Me.NSFixedConDefm.TabIndex = 47
        Me.NSFixedConDefm.Visible = False
        '
        'TSFixedConDefm
        '
        Me.TSFixedConDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSFixedConDefm.Location = New System.Drawing.Point(158, 63)
        Me.TSFixedConDefm.Name = "TSFixedConDefm"
        Me.TSFixedConDefm.Size = New System.Drawing.Size(16, 22)
        Me.TSFixedConDefm.TabIndex = 44
        Me.TSFixedConDefm.Visible = False
        '
        'NSSupportUniDefm
        '
        Me.NSSupportUniDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSSupportUniDefm.Location = New System.Drawing.Point(484, 40)
        Me.NSSupportUniDefm.Name = "NSSupportUniDefm"
        Me.NSSupportUniDefm.Size = New System.Drawing.Size(16, 22)
        Me.NSSupportUniDefm.TabIndex = 43
        Me.NSSupportUniDefm.Visible = False
        '
        'NSSupportConDefm
        '
        Me.NSSupportConDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSSupportConDefm.Location = New System.Drawing.Point(469, 40)
        Me.NSSupportConDefm.Name = "NSSupportConDefm"
        Me.NSSupportConDefm.Size = New System.Drawing.Size(16, 22)
        Me.NSSupportConDefm.TabIndex = 41
        Me.NSSupportConDefm.Visible = False
        '
        'TSSupportUniDefm
        '
        Me.TSSupportUniDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSSupportUniDefm.Location = New System.Drawing.Point(143, 18)
        Me.TSSupportUniDefm.Name = "TSSupportUniDefm"
        Me.TSSupportUniDefm.Size = New System.Drawing.Size(16, 22)
        Me.TSSupportUniDefm.TabIndex = 42
        Me.TSSupportUniDefm.Visible = False
        '
        'TSSupportConDefm
        '
        Me.TSSupportConDefm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSSupportConDefm.Location = New System.Drawing.Point(158, 18)
        Me.TSSupportConDefm.Name = "TSSupportConDefm"
        Me.TSSupportConDefm.Size = New System.Drawing.Size(16, 22)
        Me.TSSupportConDefm.TabIndex = 40
        Me.TSSupportConDefm.Visible = False
        '
        'NSDefFi
        '
        Me.NSDefFi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSDefFi.Location = New System.Drawing.Point(74, 89)
        Me.NSDefFi.Name = "NSDefFi"
        Me.NSDefFi.ReadOnly = True
        Me.NSDefFi.Size = New System.Drawing.Size(16, 22)
        Me.NSDefFi.TabIndex = 36
        Me.NSDefFi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NSDefFi.Visible = False
        '
        'NSDefFm
        '
        Me.NSDefFm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSDefFm.Location = New System.Drawing.Point(74, 63)
        Me.NSDefFm.Name = "NSDefFm"
        Me.NSDefFm.ReadOnly = True
        Me.NSDefFm.Size = New System.Drawing.Size(16, 22)
        Me.NSDefFm.TabIndex = 35
        Me.NSDefFm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NSDefFm.Visible = False
        '
        'TSDefFi
        '
        Me.TSDefFi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSDefFi.Location = New System.Drawing.Point(33, 89)
        Me.TSDefFi.Name = "TSDefFi"
        Me.TSDefFi.ReadOnly = True
        Me.TSDefFi.Size = New System.Drawing.Size(16, 22)
        Me.TSDefFi.TabIndex = 32
        Me.TSDefFi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TSDefFi.Visible = False
        '
        'TSDefFm
        '
        Me.TSDefFm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSDefFm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TSDefFm.Location = New System.Drawing.Point(33, 63)
        Me.TSDefFm.Name = "TSDefFm"
        Me.TSDefFm.ReadOnly = True
        Me.TSDefFm.Size = New System.Drawing.Size(16, 22)
        Me.TSDefFm.TabIndex = 31
        Me.TSDefFm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TSDefFm.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(50, 88)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(118, 16)
        Me.Label25.TabIndex = 30
        Me.Label25.Text = "Fixed at One End"
        '
        'NSDefSi
        '
        Me.NSDefSi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSDefSi.Location = New System.Drawing.Point(53, 89)
        Me.NSDefSi.Name = "NSDefSi"
        Me.NSDefSi.ReadOnly = True
        Me.NSDefSi.Size = New System.Drawing.Size(16, 22)
        Me.NSDefSi.TabIndex = 27
        Me.NSDefSi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NSDefSi.Visible = False
        '
        'NSDefSm
        '
        Me.NSDefSm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSDefSm.Location = New System.Drawing.Point(53, 63)
        Me.NSDefSm.Name = "NSDefSm"
        Me.NSDefSm.ReadOnly = True
        Me.NSDefSm.Size = New System.Drawing.Size(16, 22)
        Me.NSDefSm.TabIndex = 26
        Me.NSDefSm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NSDefSm.Visible = False
        '
        'TSDefSi
        '
        Me.TSDefSi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSDefSi.Location = New System.Drawing.Point(14, 89)
        Me.TSDefSi.Name = "TSDefSi"
        Me.TSDefSi.ReadOnly = True
        Me.TSDefSi.Size = New System.Drawing.Size(16, 22)
        Me.TSDefSi.TabIndex = 23
        Me.TSDefSi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TSDefSi.Visible = False
        '
        'TSDefSm
        '
        Me.TSDefSm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSDefSm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TSDefSm.Location = New System.Drawing.Point(14, 63)
        Me.TSDefSm.Name = "TSDefSm"
        Me.TSDefSm.ReadOnly = True
        Me.TSDefSm.Size = New System.Drawing.Size(16, 22)
        Me.TSDefSm.TabIndex = 22
        Me.TSDefSm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TSDefSm.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(11, 43)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(157, 16)
        Me.Label18.TabIndex = 21
        Me.Label18.Text = "Supported at Both Ends"
        '
        'NSDef
        '
        Me.NSDef.AutoSize = True
        Me.NSDef.Location = New System.Drawing.Point(360, 21)
        Me.NSDef.Name = "NSDef"
        Me.NSDef.Size = New System.Drawing.Size(87, 16)
        Me.NSDef.TabIndex = 20
        Me.NSDef.Text = "Narrow Side"
        '
        'TSDef
        '
        Me.TSDef.AutoSize = True
        Me.TSDef.Location = New System.Drawing.Point(209, 21)
        Me.TSDef.Name = "TSDef"
        Me.TSDef.Size = New System.Drawing.Size(64, 16)
        Me.TSDef.TabIndex = 19
        Me.TSDef.Text = "Tall Side"
        '
        'TSNS
        '
        Me.TSNS.BackgroundImage = My.Resources.Resources.DC_TN
        Me.TSNS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TSNS.Location = New System.Drawing.Point(64, 365)
        Me.TSNS.Name = "TSNS"
        Me.TSNS.Size = New System.Drawing.Size(192, 142)
        Me.TSNS.TabIndex = 18
        Me.TSNS.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImage = My.Resources.Resources.blk_parkerlogo
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox5.Location = New System.Drawing.Point(12, 534)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(134, 50)
        Me.PictureBox5.TabIndex = 17
        Me.PictureBox5.TabStop = False
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 587)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(138, 16)
        Me.LinkLabel1.TabIndex = 19
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.company.example/ips"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(326, 534)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(506, 75)
        Me.Label40.TabIndex = 20
        Me.Label40.Text = resources.GetString("Label40.Text")
        '
        'HelpButton
        '
        Me.HelpButton.Location = New System.Drawing.Point(215, 573)
        Me.HelpButton.Name = "HelpButton"
        Me.HelpButton.Size = New System.Drawing.Size(75, 30)
        Me.HelpButton.TabIndex = 21
        Me.HelpButton.Text = "Help"
        Me.HelpButton.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(9, 610)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(675, 15)
        Me.Label1.TabIndex = 22
        Me.Label1.Text = "Copyright© 2011-19 Example Company 100 Main St. Springfield, OH 00000 Phone: 555-010-0000 Fax: 555-010-0001 email:"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Location = New System.Drawing.Point(687, 608)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(152, 16)
        Me.LinkLabel2.TabIndex = 23
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "ipsquotes@company.example"
        '
        'ExtLength
        '
        Me.ExtLength.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.ExtLength.Location = New System.Drawing.Point(22, 364)
        Me.ExtLength.Name = "ExtLength"
        Me.ExtLength.Size = New System.Drawing.Size(100, 22)
        Me.ExtLength.TabIndex = 24
        Me.ExtLength.Visible = False
        '
        'ResetButton
        '
        Me.ResetButton.Location = New System.Drawing.Point(215, 536)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(75, 30)
        Me.ResetButton.TabIndex = 25
        Me.ResetButton.Text = "Reset"
        Me.ResetButton.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(50, 88)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(118, 16)
        Me.Label32.TabIndex = 51
        Me.Label32.Text = "Fixed at One End"
        '
        'NSStrSi
        '
        Me.NSStrSi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSStrSi.Location = New System.Drawing.Point(326, 21)
        Me.NSStrSi.Name = "NSStrSi"
        Me.NSStrSi.ReadOnly = True
        Me.NSStrSi.Size = New System.Drawing.Size(16, 22)
        Me.NSStrSi.TabIndex = 48
        Me.NSStrSi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NSStrSi.Visible = False
        '
        'TSStrFm
        '
        Me.TSStrFm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSStrFm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TSStrFm.Location = New System.Drawing.Point(143, 64)
        Me.TSStrFm.Name = "TSStrFm"
        Me.TSStrFm.ReadOnly = True
        Me.TSStrFm.Size = New System.Drawing.Size(16, 22)
        Me.TSStrFm.TabIndex = 52
        Me.TSStrFm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TSStrFm.Visible = False
        '
        'NSStrSm
        '
        Me.NSStrSm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSStrSm.Location = New System.Drawing.Point(309, 21)
        Me.NSStrSm.Name = "NSStrSm"
        Me.NSStrSm.ReadOnly = True
        Me.NSStrSm.Size = New System.Drawing.Size(16, 22)
        Me.NSStrSm.TabIndex = 47
        Me.NSStrSm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NSStrSm.Visible = False
        '
        'TSStrFi
        '
        Me.TSStrFi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSStrFi.Location = New System.Drawing.Point(158, 64)
        Me.TSStrFi.Name = "TSStrFi"
        Me.TSStrFi.ReadOnly = True
        Me.TSStrFi.Size = New System.Drawing.Size(16, 22)
        Me.TSStrFi.TabIndex = 53
        Me.TSStrFi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TSStrFi.Visible = False
        '
        'TSStrSi
        '
        Me.TSStrSi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSStrSi.Location = New System.Drawing.Point(158, 20)
        Me.TSStrSi.Name = "TSStrSi"
        Me.TSStrSi.ReadOnly = True
        Me.TSStrSi.Size = New System.Drawing.Size(16, 22)
        Me.TSStrSi.TabIndex = 44
        Me.TSStrSi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TSStrSi.Visible = False
        '
        'NSStrFm
        '
        Me.NSStrFm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSStrFm.Location = New System.Drawing.Point(309, 64)
        Me.NSStrFm.Name = "NSStrFm"
        Me.NSStrFm.ReadOnly = True
        Me.NSStrFm.Size = New System.Drawing.Size(16, 22)
        Me.NSStrFm.TabIndex = 56
        Me.NSStrFm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NSStrFm.Visible = False
        '
        'TSStrSm
        '
        Me.TSStrSm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSStrSm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TSStrSm.Location = New System.Drawing.Point(143, 20)
        Me.TSStrSm.Name = "TSStrSm"
        Me.TSStrSm.ReadOnly = True
        Me.TSStrSm.Size = New System.Drawing.Size(16, 22)
        Me.TSStrSm.TabIndex = 43
        Me.TSStrSm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TSStrSm.Visible = False
        '
        'NSStrFi
        '
        Me.NSStrFi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSStrFi.Location = New System.Drawing.Point(326, 64)
        Me.NSStrFi.Name = "NSStrFi"
        Me.NSStrFi.ReadOnly = True
        Me.NSStrFi.Size = New System.Drawing.Size(16, 22)
        Me.NSStrFi.TabIndex = 57
        Me.NSStrFi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NSStrFi.Visible = False
        '
        'NSStress
        '
        Me.NSStress.AutoSize = True
        Me.NSStress.Location = New System.Drawing.Point(360, 21)
        Me.NSStress.Name = "NSStress"
        Me.NSStress.Size = New System.Drawing.Size(87, 16)
        Me.NSStress.TabIndex = 41
        Me.NSStress.Text = "Narrow Side"
        '
        'TSStress
        '
        Me.TSStress.AutoSize = True
        Me.TSStress.Location = New System.Drawing.Point(209, 21)
        Me.TSStress.Name = "TSStress"
        Me.TSStress.Size = New System.Drawing.Size(64, 16)
        Me.TSStress.TabIndex = 40
        Me.TSStress.Text = "Tall Side"
        '
        'TSSupportConStrm
        '
        Me.TSSupportConStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSSupportConStrm.Location = New System.Drawing.Point(5, 21)
        Me.TSSupportConStrm.Name = "TSSupportConStrm"
        Me.TSSupportConStrm.Size = New System.Drawing.Size(16, 22)
        Me.TSSupportConStrm.TabIndex = 44
        Me.TSSupportConStrm.Visible = False
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(11, 43)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(157, 16)
        Me.Label37.TabIndex = 42
        Me.Label37.Text = "Supported at Both Ends"
        '
        'NSSupportConStrm
        '
        Me.NSSupportConStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSSupportConStrm.Location = New System.Drawing.Point(27, 21)
        Me.NSSupportConStrm.Name = "NSSupportConStrm"
        Me.NSSupportConStrm.Size = New System.Drawing.Size(16, 22)
        Me.NSSupportConStrm.TabIndex = 45
        Me.NSSupportConStrm.Visible = False
        '
        'TSFixedConStrm
        '
        Me.TSFixedConStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSFixedConStrm.Location = New System.Drawing.Point(5, 106)
        Me.TSFixedConStrm.Name = "TSFixedConStrm"
        Me.TSFixedConStrm.Size = New System.Drawing.Size(16, 22)
        Me.TSFixedConStrm.TabIndex = 50
        Me.TSFixedConStrm.Visible = False
        '
        'TSSupportUniStrm
        '
        Me.TSSupportUniStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSSupportUniStrm.Location = New System.Drawing.Point(5, 49)
        Me.TSSupportUniStrm.Name = "TSSupportUniStrm"
        Me.TSSupportUniStrm.Size = New System.Drawing.Size(16, 22)
        Me.TSSupportUniStrm.TabIndex = 46
        Me.TSSupportUniStrm.Visible = False
        '
        'NSFixedConStrm
        '
        Me.NSFixedConStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSFixedConStrm.Location = New System.Drawing.Point(27, 107)
        Me.NSFixedConStrm.Name = "NSFixedConStrm"
        Me.NSFixedConStrm.Size = New System.Drawing.Size(16, 22)
        Me.NSFixedConStrm.TabIndex = 51
        Me.NSFixedConStrm.Visible = False
        '
        'TSFixedUniStrm
        '
        Me.TSFixedUniStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSFixedUniStrm.Location = New System.Drawing.Point(5, 134)
        Me.TSFixedUniStrm.Name = "TSFixedUniStrm"
        Me.TSFixedUniStrm.Size = New System.Drawing.Size(16, 22)
        Me.TSFixedUniStrm.TabIndex = 52
        Me.TSFixedUniStrm.Visible = False
        '
        'TSBeamStrm
        '
        Me.TSBeamStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSBeamStrm.Location = New System.Drawing.Point(5, 74)
        Me.TSBeamStrm.Name = "TSBeamStrm"
        Me.TSBeamStrm.Size = New System.Drawing.Size(16, 22)
        Me.TSBeamStrm.TabIndex = 48
        Me.TSBeamStrm.Visible = False
        '
        'TSBeamFixedStrm
        '
        Me.TSBeamFixedStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSBeamFixedStrm.Location = New System.Drawing.Point(5, 159)
        Me.TSBeamFixedStrm.Name = "TSBeamFixedStrm"
        Me.TSBeamFixedStrm.Size = New System.Drawing.Size(16, 22)
        Me.TSBeamFixedStrm.TabIndex = 54
        Me.TSBeamFixedStrm.Visible = False
        '
        'NSSupportUniStrm
        '
        Me.NSSupportUniStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSSupportUniStrm.Location = New System.Drawing.Point(27, 49)
        Me.NSSupportUniStrm.Name = "NSSupportUniStrm"
        Me.NSSupportUniStrm.Size = New System.Drawing.Size(16, 22)
        Me.NSSupportUniStrm.TabIndex = 47
        Me.NSSupportUniStrm.Visible = False
        '
        'NSFixedUniStrm
        '
        Me.NSFixedUniStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSFixedUniStrm.Location = New System.Drawing.Point(27, 134)
        Me.NSFixedUniStrm.Name = "NSFixedUniStrm"
        Me.NSFixedUniStrm.Size = New System.Drawing.Size(16, 22)
        Me.NSFixedUniStrm.TabIndex = 53
        Me.NSFixedUniStrm.Visible = False
        '
        'NSBeamStrm
        '
        Me.NSBeamStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSBeamStrm.Location = New System.Drawing.Point(27, 74)
        Me.NSBeamStrm.Name = "NSBeamStrm"
        Me.NSBeamStrm.Size = New System.Drawing.Size(16, 22)
        Me.NSBeamStrm.TabIndex = 49
        Me.NSBeamStrm.Visible = False
        '
        'BadStr
        '
        Me.BadStr.AutoSize = True
        Me.BadStr.ForeColor = System.Drawing.Color.Red
        Me.BadStr.Location = New System.Drawing.Point(171, 175)
        Me.BadStr.Name = "BadStr"
        Me.BadStr.Size = New System.Drawing.Size(176, 16)
        Me.BadStr.TabIndex = 43
        Me.BadStr.Text = "Stress exceeds 240N/mm2."
        Me.BadStr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NSBeamFixedStrm
        '
        Me.NSBeamFixedStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSBeamFixedStrm.Location = New System.Drawing.Point(27, 159)
        Me.NSBeamFixedStrm.Name = "NSBeamFixedStrm"
        Me.NSBeamFixedStrm.Size = New System.Drawing.Size(16, 22)
        Me.NSBeamFixedStrm.TabIndex = 55
        Me.NSBeamFixedStrm.Visible = False
        '
        'GoodStr
        '
        Me.GoodStr.AutoSize = True
        Me.GoodStr.ForeColor = System.Drawing.Color.Blue
        Me.GoodStr.Location = New System.Drawing.Point(118, 175)
        Me.GoodStr.Name = "GoodStr"
        Me.GoodStr.Size = New System.Drawing.Size(300, 16)
        Me.GoodStr.TabIndex = 42
        Me.GoodStr.Text = "Stress within normal limits (below 240N/mm2)."
        Me.GoodStr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Location = New System.Drawing.Point(261, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(10, 11)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "2"
        '
        'CombineStrTS
        '
        Me.CombineStrTS.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineStrTS.Location = New System.Drawing.Point(174, 40)
        Me.CombineStrTS.Name = "CombineStrTS"
        Me.CombineStrTS.ReadOnly = True
        Me.CombineStrTS.Size = New System.Drawing.Size(129, 22)
        Me.CombineStrTS.TabIndex = 58
        Me.CombineStrTS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CombineStrTF
        '
        Me.CombineStrTF.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineStrTF.Location = New System.Drawing.Point(174, 85)
        Me.CombineStrTF.Name = "CombineStrTF"
        Me.CombineStrTF.ReadOnly = True
        Me.CombineStrTF.Size = New System.Drawing.Size(129, 22)
        Me.CombineStrTF.TabIndex = 59
        Me.CombineStrTF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CombineStrNS
        '
        Me.CombineStrNS.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineStrNS.Location = New System.Drawing.Point(340, 40)
        Me.CombineStrNS.Name = "CombineStrNS"
        Me.CombineStrNS.ReadOnly = True
        Me.CombineStrNS.Size = New System.Drawing.Size(129, 22)
        Me.CombineStrNS.TabIndex = 60
        Me.CombineStrNS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CombineStrNF
        '
        Me.CombineStrNF.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineStrNF.Location = New System.Drawing.Point(340, 85)
        Me.CombineStrNF.Name = "CombineStrNF"
        Me.CombineStrNF.ReadOnly = True
        Me.CombineStrNF.Size = New System.Drawing.Size(129, 22)
        Me.CombineStrNF.TabIndex = 61
        Me.CombineStrNF.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(41, 134)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(127, 16)
        Me.Label15.TabIndex = 62
        Me.Label15.Text = "Fixed at Both Ends"
        '
        'CombineStrTFB
        '
        Me.CombineStrTFB.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineStrTFB.Location = New System.Drawing.Point(174, 131)
        Me.CombineStrTFB.Name = "CombineStrTFB"
        Me.CombineStrTFB.ReadOnly = True
        Me.CombineStrTFB.Size = New System.Drawing.Size(129, 22)
        Me.CombineStrTFB.TabIndex = 63
        Me.CombineStrTFB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CombineStrNFB
        '
        Me.CombineStrNFB.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.CombineStrNFB.Location = New System.Drawing.Point(340, 131)
        Me.CombineStrNFB.Name = "CombineStrNFB"
        Me.CombineStrNFB.ReadOnly = True
        Me.CombineStrNFB.Size = New System.Drawing.Size(129, 22)
        Me.CombineStrNFB.TabIndex = 64
        Me.CombineStrNFB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TSFixedBConStrm
        '
        Me.TSFixedBConStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSFixedBConStrm.Location = New System.Drawing.Point(49, 153)
        Me.TSFixedBConStrm.Name = "TSFixedBConStrm"
        Me.TSFixedBConStrm.Size = New System.Drawing.Size(16, 22)
        Me.TSFixedBConStrm.TabIndex = 65
        Me.TSFixedBConStrm.Visible = False
        '
        'TSFixedBUniStrm
        '
        Me.TSFixedBUniStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSFixedBUniStrm.Location = New System.Drawing.Point(71, 153)
        Me.TSFixedBUniStrm.Name = "TSFixedBUniStrm"
        Me.TSFixedBUniStrm.Size = New System.Drawing.Size(16, 22)
        Me.TSFixedBUniStrm.TabIndex = 66
        Me.TSFixedBUniStrm.Visible = False
        '
        'NSFixedBConStrm
        '
        Me.NSFixedBConStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSFixedBConStrm.Location = New System.Drawing.Point(49, 175)
        Me.NSFixedBConStrm.Name = "NSFixedBConStrm"
        Me.NSFixedBConStrm.Size = New System.Drawing.Size(16, 22)
        Me.NSFixedBConStrm.TabIndex = 67
        Me.NSFixedBConStrm.Visible = False
        '
        'NSFixedBUniStrm
        '
        Me.NSFixedBUniStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSFixedBUniStrm.Location = New System.Drawing.Point(71, 175)
        Me.NSFixedBUniStrm.Name = "NSFixedBUniStrm"
        Me.NSFixedBUniStrm.Size = New System.Drawing.Size(16, 22)
        Me.NSFixedBUniStrm.TabIndex = 68
        Me.NSFixedBUniStrm.Visible = False
        '
        'TSBeamFixedBStrm
        '
        Me.TSBeamFixedBStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSBeamFixedBStrm.Location = New System.Drawing.Point(93, 153)
        Me.TSBeamFixedBStrm.Name = "TSBeamFixedBStrm"
        Me.TSBeamFixedBStrm.Size = New System.Drawing.Size(16, 22)
        Me.TSBeamFixedBStrm.TabIndex = 69
        Me.TSBeamFixedBStrm.Visible = False
        '
        'Stress
        '
        Me.Stress.Controls.Add(Me.GoodStr)
        Me.Stress.Controls.Add(Me.NSStrFBi)
        Me.Stress.Controls.Add(Me.NSStrFBm)
        Me.Stress.Controls.Add(Me.TSStrFBi)
        Me.Stress.Controls.Add(Me.TSStrFBm)
        Me.Stress.Controls.Add(Me.NSBeamFixedBStrm)
        Me.Stress.Controls.Add(Me.TSBeamFixedBStrm)
        Me.Stress.Controls.Add(Me.NSFixedBUniStrm)
        Me.Stress.Controls.Add(Me.NSFixedBConStrm)
        Me.Stress.Controls.Add(Me.TSFixedBUniStrm)
        Me.Stress.Controls.Add(Me.TSFixedBConStrm)
        Me.Stress.Controls.Add(Me.CombineStrNFB)
        Me.Stress.Controls.Add(Me.CombineStrTFB)
        Me.Stress.Controls.Add(Me.Label15)
        Me.Stress.Controls.Add(Me.CombineStrNF)
        Me.Stress.Controls.Add(Me.CombineStrNS)
        Me.Stress.Controls.Add(Me.CombineStrTF)
        Me.Stress.Controls.Add(Me.CombineStrTS)
        Me.Stress.Controls.Add(Me.Label14)
        Me.Stress.Controls.Add(Me.NSBeamFixedStrm)
        Me.Stress.Controls.Add(Me.BadStr)
        Me.Stress.Controls.Add(Me.NSBeamStrm)
        Me.Stress.Controls.Add(Me.NSFixedUniStrm)
        Me.Stress.Controls.Add(Me.NSSupportUniStrm)
        Me.Stress.Controls.Add(Me.TSBeamFixedStrm)
        Me.Stress.Controls.Add(Me.TSBeamStrm)
        Me.Stress.Controls.Add(Me.TSFixedUniStrm)
        Me.Stress.Controls.Add(Me.NSFixedConStrm)
        Me.Stress.Controls.Add(Me.TSSupportUniStrm)
        Me.Stress.Controls.Add(Me.TSFixedConStrm)
        Me.Stress.Controls.Add(Me.NSSupportConStrm)
        Me.Stress.Controls.Add(Me.Label37)
        Me.Stress.Controls.Add(Me.TSSupportConStrm)
        Me.Stress.Controls.Add(Me.TSStress)
        Me.Stress.Controls.Add(Me.NSStress)
        Me.Stress.Controls.Add(Me.NSStrFi)
        Me.Stress.Controls.Add(Me.TSStrSm)
        Me.Stress.Controls.Add(Me.NSStrFm)
        Me.Stress.Controls.Add(Me.TSStrSi)
        Me.Stress.Controls.Add(Me.TSStrFi)
        Me.Stress.Controls.Add(Me.NSStrSm)
        Me.Stress.Controls.Add(Me.TSStrFm)
        Me.Stress.Controls.Add(Me.NSStrSi)
        Me.Stress.Controls.Add(Me.Label32)
        Me.Stress.Location = New System.Drawing.Point(329, 332)
        Me.Stress.Name = "Stress"
        Me.Stress.Size = New System.Drawing.Size(506, 199)
        Me.Stress.TabIndex = 16
        Me.Stress.TabStop = False
        Me.Stress.Text = "Maximum Stress at Critical Point, N/mm   [psi]"
        '
        'NSStrFBi
        '
        Me.NSStrFBi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSStrFBi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NSStrFBi.Location = New System.Drawing.Point(326, 112)
        Me.NSStrFBi.Name = "NSStrFBi"
        Me.NSStrFBi.ReadOnly = True
        Me.NSStrFBi.Size = New System.Drawing.Size(16, 22)
        Me.NSStrFBi.TabIndex = 74
        Me.NSStrFBi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NSStrFBi.Visible = False
        '
        'NSStrFBm
        '
        Me.NSStrFBm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSStrFBm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NSStrFBm.Location = New System.Drawing.Point(309, 112)
        Me.NSStrFBm.Name = "NSStrFBm"
        Me.NSStrFBm.ReadOnly = True
        Me.NSStrFBm.Size = New System.Drawing.Size(16, 22)
        Me.NSStrFBm.TabIndex = 73
        Me.NSStrFBm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NSStrFBm.Visible = False
        '
        'TSStrFBi
        '
        Me.TSStrFBi.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSStrFBi.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TSStrFBi.Location = New System.Drawing.Point(158, 112)
        Me.TSStrFBi.Name = "TSStrFBi"
        Me.TSStrFBi.ReadOnly = True
        Me.TSStrFBi.Size = New System.Drawing.Size(16, 22)
        Me.TSStrFBi.TabIndex = 72
        Me.TSStrFBi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TSStrFBi.Visible = False
        '
        'TSStrFBm
        '
        Me.TSStrFBm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.TSStrFBm.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TSStrFBm.Location = New System.Drawing.Point(143, 112)
        Me.TSStrFBm.Name = "TSStrFBm"
        Me.TSStrFBm.ReadOnly = True
        Me.TSStrFBm.Size = New System.Drawing.Size(16, 22)
        Me.TSStrFBm.TabIndex = 71
        Me.TSStrFBm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TSStrFBm.Visible = False
        '
        'NSBeamFixedBStrm
        '
        Me.NSBeamFixedBStrm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.NSBeamFixedBStrm.Location = New System.Drawing.Point(93, 175)
        Me.NSBeamFixedBStrm.Name = "NSBeamFixedBStrm"
        Me.NSBeamFixedBStrm.Size = New System.Drawing.Size(16, 22)
        Me.NSBeamFixedBStrm.TabIndex = 70
        Me.NSBeamFixedBStrm.Visible = False
        '
        'DeflectionCalc
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(852, 634)
        Me.Controls.Add(Me.ResetButton)
        Me.Controls.Add(Me.ExtLength)
        Me.Controls.Add(Me.LinkLabel2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.HelpButton)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.TSNS)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.Stress)
        Me.Controls.Add(Me.Deflection)
        Me.Controls.Add(Me.ProfileProp)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Narrow)
        Me.Controls.Add(Me.Tall)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Pro_Mass_mm)
        Me.Controls.Add(Me.Load)
        Me.Controls.Add(Me.ProfileLength)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "DeflectionCalc"
        Me.Text = "Deflection Calculator v3.3"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ProfileLength.ResumeLayout(False)
        Me.ProfileLength.PerformLayout()
        Me.Load.ResumeLayout(False)
        Me.Load.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ProfileProp.ResumeLayout(False)
        Me.ProfileProp.PerformLayout()
        Me.Deflection.ResumeLayout(False)
        Me.Deflection.PerformLayout()
        CType(Me.TSNS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Stress.ResumeLayout(False)
        Me.Stress.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ProfilePartNo As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ProfileLength As System.Windows.Forms.GroupBox
    Friend WithEvents ProfileCallout As System.Windows.Forms.TextBox
    Friend WithEvents ProUOM As System.Windows.Forms.ComboBox
    Friend WithEvents ProLength As System.Windows.Forms.TextBox
    Friend WithEvents Load As System.Windows.Forms.GroupBox
    Friend WithEvents Pro_Mass_mm As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tall As System.Windows.Forms.TextBox
    Friend WithEvents Narrow As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ULoadUOM As System.Windows.Forms.ComboBox
    Friend WithEvents ULoad As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CLoadUOM As System.Windows.Forms.ComboBox
    Friend WithEvents CLoad As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents LengthProm As System.Windows.Forms.TextBox
    Friend WithEvents NS_MOI_mm As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ProWeightmm As System.Windows.Forms.TextBox
    Friend WithEvents ProWeightin As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TSProp As System.Windows.Forms.Label
    Friend WithEvents NSProp As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TS_MOI_mm As System.Windows.Forms.TextBox
    Friend WithEvents TS_MOI_in As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ProfileProp As System.Windows.Forms.GroupBox
    Friend WithEvents NS_MOI_in As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Deflection As System.Windows.Forms.GroupBox
    Friend WithEvents NSDefFi As System.Windows.Forms.TextBox
    Friend WithEvents NSDefFm As System.Windows.Forms.TextBox
    Friend WithEvents TSDefFi As System.Windows.Forms.TextBox
    Friend WithEvents TSDefFm As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents NSDefSi As System.Windows.Forms.TextBox
    Friend WithEvents NSDefSm As System.Windows.Forms.TextBox
    Friend WithEvents TSDefSi As System.Windows.Forms.TextBox
    Friend WithEvents TSDefSm As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents NSDef As System.Windows.Forms.Label
    Friend WithEvents TSDef As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents TSNS As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ULoadNm As System.Windows.Forms.TextBox
    Friend WithEvents CLoadN As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents NSBeamDefm As System.Windows.Forms.TextBox
    Friend WithEvents TSBeamDefm As System.Windows.Forms.TextBox
    Friend WithEvents NSSupportUniDefm As System.Windows.Forms.TextBox
    Friend WithEvents NSSupportConDefm As System.Windows.Forms.TextBox
    Friend WithEvents TSSupportUniDefm As System.Windows.Forms.TextBox
    Friend WithEvents TSSupportConDefm As System.Windows.Forms.TextBox
    Friend WithEvents TotalWeight As System.Windows.Forms.TextBox
    Friend WithEvents ULoadtoN As System.Windows.Forms.TextBox
    Friend WithEvents NSFixedUniDefm As System.Windows.Forms.TextBox
    Friend WithEvents TSFixedUniDefm As System.Windows.Forms.TextBox
    Friend WithEvents NSFixedConDefm As System.Windows.Forms.TextBox
    Friend WithEvents TSFixedConDefm As System.Windows.Forms.TextBox
    Friend WithEvents NSBeamFixDefm As System.Windows.Forms.TextBox
    Friend WithEvents TSBeamFixDefm As System.Windows.Forms.TextBox
    Friend WithEvents TotalWeightStr As System.Windows.Forms.TextBox
    Friend WithEvents ExtLength As System.Windows.Forms.TextBox
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents CombineTF As System.Windows.Forms.TextBox
    Friend WithEvents CombineNS As System.Windows.Forms.TextBox
    Friend WithEvents CombineNF As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CombineNFB As System.Windows.Forms.TextBox
    Friend WithEvents CombineTFB As System.Windows.Forms.TextBox
    Friend WithEvents TSDefFBi As System.Windows.Forms.TextBox
    Friend WithEvents TSDefFBm As System.Windows.Forms.TextBox
    Friend WithEvents NSDefFBi As System.Windows.Forms.TextBox
    Friend WithEvents NSDefFBm As System.Windows.Forms.TextBox
    Friend WithEvents NSFixedBConDefm As System.Windows.Forms.TextBox
    Friend WithEvents NSFixedBUniDefm As System.Windows.Forms.TextBox
    Friend WithEvents TSFixedBUniDefm As System.Windows.Forms.TextBox
    Friend WithEvents TSFixedBConDefm As System.Windows.Forms.TextBox
    Friend WithEvents TSBeamFixBDefm As System.Windows.Forms.TextBox
    Friend WithEvents NSBeamFixBDefm As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents NSStrSi As System.Windows.Forms.TextBox
    Friend WithEvents TSStrFm As System.Windows.Forms.TextBox
    Friend WithEvents NSStrSm As System.Windows.Forms.TextBox
    Friend WithEvents TSStrFi As System.Windows.Forms.TextBox
    Friend WithEvents TSStrSi As System.Windows.Forms.TextBox
    Friend WithEvents NSStrFm As System.Windows.Forms.TextBox
    Friend WithEvents TSStrSm As System.Windows.Forms.TextBox
    Friend WithEvents NSStrFi As System.Windows.Forms.TextBox
    Friend WithEvents NSStress As System.Windows.Forms.Label
    Friend WithEvents TSStress As System.Windows.Forms.Label
    Friend WithEvents TSSupportConStrm As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents NSSupportConStrm As System.Windows.Forms.TextBox
    Friend WithEvents TSFixedConStrm As System.Windows.Forms.TextBox
    Friend WithEvents TSSupportUniStrm As System.Windows.Forms.TextBox
    Friend WithEvents NSFixedConStrm As System.Windows.Forms.TextBox
    Friend WithEvents TSFixedUniStrm As System.Windows.Forms.TextBox
    Friend WithEvents TSBeamStrm As System.Windows.Forms.TextBox
    Friend WithEvents TSBeamFixedStrm As System.Windows.Forms.TextBox
    Friend WithEvents NSSupportUniStrm As System.Windows.Forms.TextBox
    Friend WithEvents NSFixedUniStrm As System.Windows.Forms.TextBox
    Friend WithEvents NSBeamStrm As System.Windows.Forms.TextBox
    Friend WithEvents BadStr As System.Windows.Forms.Label
    Friend WithEvents NSBeamFixedStrm As System.Windows.Forms.TextBox
    Friend WithEvents GoodStr As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CombineStrTS As System.Windows.Forms.TextBox
    Friend WithEvents CombineStrTF As System.Windows.Forms.TextBox
    Friend WithEvents CombineStrNS As System.Windows.Forms.TextBox
    Friend WithEvents CombineStrNF As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CombineStrTFB As System.Windows.Forms.TextBox
    Friend WithEvents CombineStrNFB As System.Windows.Forms.TextBox
    Friend WithEvents TSFixedBConStrm As System.Windows.Forms.TextBox
    Friend WithEvents TSFixedBUniStrm As System.Windows.Forms.TextBox
    Friend WithEvents NSFixedBConStrm As System.Windows.Forms.TextBox
    Friend WithEvents NSFixedBUniStrm As System.Windows.Forms.TextBox
    Friend WithEvents TSBeamFixedBStrm As System.Windows.Forms.TextBox
    Friend WithEvents Stress As System.Windows.Forms.GroupBox
    Friend WithEvents NSStrFBi As System.Windows.Forms.TextBox
    Friend WithEvents NSStrFBm As System.Windows.Forms.TextBox
    Friend WithEvents TSStrFBi As System.Windows.Forms.TextBox
    Friend WithEvents TSStrFBm As System.Windows.Forms.TextBox
    Friend WithEvents NSBeamFixedBStrm As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents NSPropi2 As System.Windows.Forms.Label
    Friend WithEvents NSPropi As System.Windows.Forms.Label
    Friend WithEvents NSPropm2 As System.Windows.Forms.Label
    Friend WithEvents NSPropm As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CombineTS As System.Windows.Forms.TextBox

End Class
