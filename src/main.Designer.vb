<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("9mm (amatőr szint)")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("9mm (gengszter szint)")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("9mm (bérgyilkos szint)")
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("9mm (rendőr)")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("9mm", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode3, TreeNode4})
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hangtompítós 9mm (amatőr szint)")
        Dim TreeNode7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hangtompítós 9mm (gengszter szint)")
        Dim TreeNode8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hangtompítós 9mm (bérgyilkos szint)")
        Dim TreeNode9 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hangtompítós 9mm", New System.Windows.Forms.TreeNode() {TreeNode6, TreeNode7, TreeNode8})
        Dim TreeNode10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Desert Eagle (amatőr szint)")
        Dim TreeNode11 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Desert Eagle (gengszter szint)")
        Dim TreeNode12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Desert Eagle (bérgyilkos szint)")
        Dim TreeNode13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Desert Eagle", New System.Windows.Forms.TreeNode() {TreeNode10, TreeNode11, TreeNode12})
        Dim TreeNode14 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Pisztolyok", New System.Windows.Forms.TreeNode() {TreeNode5, TreeNode9, TreeNode13})
        Dim TreeNode15 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shotgun (amatőr szint)")
        Dim TreeNode16 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shotgun (gengszter szint)")
        Dim TreeNode17 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shotgun (bérgyilkos szint)")
        Dim TreeNode18 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shotgun", New System.Windows.Forms.TreeNode() {TreeNode15, TreeNode16, TreeNode17})
        Dim TreeNode19 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fűrészelt csövű shotgun (amatőr szint)")
        Dim TreeNode20 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fűrészelt csövű shotgun (gengszter szint)")
        Dim TreeNode21 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fűrészelt csövű shotgun (bérgyilkos szint)")
        Dim TreeNode22 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Fűrészelt csövű shotgun", New System.Windows.Forms.TreeNode() {TreeNode19, TreeNode20, TreeNode21})
        Dim TreeNode23 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SPAS12 (amatőr szint)")
        Dim TreeNode24 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SPAS12 (gengszter szint)")
        Dim TreeNode25 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SPAS12 (bérgyilkos szint)")
        Dim TreeNode26 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SPAS12", New System.Windows.Forms.TreeNode() {TreeNode23, TreeNode24, TreeNode25})
        Dim TreeNode27 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Shotgunok", New System.Windows.Forms.TreeNode() {TreeNode18, TreeNode22, TreeNode26})
        Dim TreeNode28 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Micro SMG (amatőr szint)")
        Dim TreeNode29 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Micro SMG (gengszter szint)")
        Dim TreeNode30 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Micro SMG (bérgyilkos szint)")
        Dim TreeNode31 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Micro SMG", New System.Windows.Forms.TreeNode() {TreeNode28, TreeNode29, TreeNode30})
        Dim TreeNode32 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tec9 (amatőr szint)")
        Dim TreeNode33 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tec9 (gengszter szint)")
        Dim TreeNode34 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tec9 (bérgyilkos szint)")
        Dim TreeNode35 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tec9", New System.Windows.Forms.TreeNode() {TreeNode32, TreeNode33, TreeNode34})
        Dim TreeNode36 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SMG (amatőr szint)")
        Dim TreeNode37 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SMG (gengszter szint)")
        Dim TreeNode38 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SMG (bérgyilkos szint)")
        Dim TreeNode39 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SMG", New System.Windows.Forms.TreeNode() {TreeNode36, TreeNode37, TreeNode38})
        Dim TreeNode40 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("SMG-k", New System.Windows.Forms.TreeNode() {TreeNode31, TreeNode35, TreeNode39})
        Dim TreeNode41 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AK47 (amatőr szint)")
        Dim TreeNode42 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AK47 (gengszter szint)")
        Dim TreeNode43 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AK47 (bérgyilkos szint)")
        Dim TreeNode44 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("AK47", New System.Windows.Forms.TreeNode() {TreeNode41, TreeNode42, TreeNode43})
        Dim TreeNode45 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("M4 (amatőr szint)")
        Dim TreeNode46 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("M4 (gengszter szint)")
        Dim TreeNode47 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("M4 (bérgyilkos szint)")
        Dim TreeNode48 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("M4", New System.Windows.Forms.TreeNode() {TreeNode45, TreeNode46, TreeNode47})
        Dim TreeNode49 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Gépfegyverek", New System.Windows.Forms.TreeNode() {TreeNode44, TreeNode48})
        Dim TreeNode50 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Puska")
        Dim TreeNode51 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Távcsöves puska")
        Dim TreeNode52 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Puskák", New System.Windows.Forms.TreeNode() {TreeNode50, TreeNode51})
        Dim TreeNode53 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rakétavető")
        Dim TreeNode54 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hőkövetős rakétavető")
        Dim TreeNode55 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Lángszóró")
        Dim TreeNode56 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Minigun")
        Dim TreeNode57 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Nehézfegyverek", New System.Windows.Forms.TreeNode() {TreeNode53, TreeNode54, TreeNode55, TreeNode56})
        Dim TreeNode58 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Gránát")
        Dim TreeNode59 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Könnygázgránát")
        Dim TreeNode60 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Molotov-koktél")
        Dim TreeNode61 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Robbanó töltetek")
        Dim TreeNode62 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Robbanó fegyverek", New System.Windows.Forms.TreeNode() {TreeNode58, TreeNode59, TreeNode60, TreeNode61})
        Dim TreeNode63 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Rakéta")
        Dim TreeNode64 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Hőkövető-rakéta")
        Dim TreeNode65 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Repülőgép-bomba")
        Dim TreeNode66 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Spray")
        Dim TreeNode67 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Poroltó")
        Dim TreeNode68 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Egyéb", New System.Windows.Forms.TreeNode() {TreeNode63, TreeNode64, TreeNode65, TreeNode66, TreeNode67})
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FájlToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SABetallózásaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MentésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KilépésToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BiztonságiMásolatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KészítéseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisszaállításaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EredetiFájlVisszaállításaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NyelvekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Egyébnyelv1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Egyébnyelv2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Egyébnyelv3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Egyébnyelv4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Egyébnyelv5ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Egyébnyelv6ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Egyébnyelv7ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Egyébnyelv8ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Egyébnyelv9ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SegítségToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SegítségToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AProgramrólToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.Description = "Select the main directory of San Andreas!"
        Me.FolderBrowserDialog1.SelectedPath = "C:\Program Files\Rockstar Games\GTA San Andreas"
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'TextBox2
        '
        Me.TextBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox2.Location = New System.Drawing.Point(124, 19)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 20)
        Me.TextBox2.TabIndex = 3
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox3.Location = New System.Drawing.Point(124, 45)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(100, 20)
        Me.TextBox3.TabIndex = 4
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.Location = New System.Drawing.Point(124, 45)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(100, 20)
        Me.TextBox4.TabIndex = 5
        '
        'TextBox5
        '
        Me.TextBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox5.Location = New System.Drawing.Point(124, 71)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(100, 20)
        Me.TextBox5.TabIndex = 6
        '
        'TextBox6
        '
        Me.TextBox6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox6.Location = New System.Drawing.Point(124, 71)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(100, 20)
        Me.TextBox6.TabIndex = 7
        '
        'TextBox7
        '
        Me.TextBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox7.Location = New System.Drawing.Point(124, 97)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 8
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.Location = New System.Drawing.Point(124, 123)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 9
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.Location = New System.Drawing.Point(124, 149)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 10
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.Location = New System.Drawing.Point(124, 175)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(100, 20)
        Me.TextBox10.TabIndex = 11
        '
        'TextBox11
        '
        Me.TextBox11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox11.Location = New System.Drawing.Point(124, 201)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(100, 20)
        Me.TextBox11.TabIndex = 12
        '
        'TextBox12
        '
        Me.TextBox12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox12.Location = New System.Drawing.Point(124, 227)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 13
        '
        'TextBox13
        '
        Me.TextBox13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox13.Location = New System.Drawing.Point(90, 19)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Location = New System.Drawing.Point(6, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Típus"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(6, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Modelszám"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.Location = New System.Drawing.Point(5, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 13)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Csoport"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.Location = New System.Drawing.Point(6, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(112, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Tapasztalati szint"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.Location = New System.Drawing.Point(5, 178)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(113, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Szükséges tapasztalat"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label6.Location = New System.Drawing.Point(6, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 13)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Animáció"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label7.Location = New System.Drawing.Point(5, 100)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(112, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "Töltény egy tárban"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.Location = New System.Drawing.Point(8, 126)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 13)
        Me.Label8.TabIndex = 22
        Me.Label8.Text = "Sebzés"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label9.Location = New System.Drawing.Point(6, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Célkereszt táv"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label10.Location = New System.Drawing.Point(6, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(112, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Hatótávolság"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label11.Location = New System.Drawing.Point(6, 204)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(112, 13)
        Me.Label11.TabIndex = 25
        Me.Label11.Text = "Pontosság"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label12.Location = New System.Drawing.Point(6, 230)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 13)
        Me.Label12.TabIndex = 26
        Me.Label12.Text = "Mozgási sebesség"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TreeView1
        '
        Me.TreeView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TreeView1.Location = New System.Drawing.Point(12, 35)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "Node6"
        TreeNode1.Text = "9mm (amatőr szint)"
        TreeNode2.Name = "Node7"
        TreeNode2.Text = "9mm (gengszter szint)"
        TreeNode3.Name = "Node8"
        TreeNode3.Text = "9mm (bérgyilkos szint)"
        TreeNode4.Name = "Node9"
        TreeNode4.Text = "9mm (rendőr)"
        TreeNode5.Name = "Node50"
        TreeNode5.Text = "9mm"
        TreeNode6.Name = "Node10"
        TreeNode6.Text = "Hangtompítós 9mm (amatőr szint)"
        TreeNode7.Name = "Node11"
        TreeNode7.Text = "Hangtompítós 9mm (gengszter szint)"
        TreeNode8.Name = "Node12"
        TreeNode8.Text = "Hangtompítós 9mm (bérgyilkos szint)"
        TreeNode9.Name = "Node51"
        TreeNode9.Text = "Hangtompítós 9mm"
        TreeNode10.Name = "Node13"
        TreeNode10.Text = "Desert Eagle (amatőr szint)"
        TreeNode11.Name = "Node14"
        TreeNode11.Text = "Desert Eagle (gengszter szint)"
        TreeNode12.Name = "Node15"
        TreeNode12.Text = "Desert Eagle (bérgyilkos szint)"
        TreeNode13.Name = "Node52"
        TreeNode13.Text = "Desert Eagle"
        TreeNode14.Name = "Node49"
        TreeNode14.Text = "Pisztolyok"
        TreeNode15.Name = "Node16"
        TreeNode15.Text = "Shotgun (amatőr szint)"
        TreeNode16.Name = "Node17"
        TreeNode16.Text = "Shotgun (gengszter szint)"
        TreeNode17.Name = "Node18"
        TreeNode17.Text = "Shotgun (bérgyilkos szint)"
        TreeNode18.Name = "Node54"
        TreeNode18.Text = "Shotgun"
        TreeNode19.Name = "Node19"
        TreeNode19.Text = "Fűrészelt csövű shotgun (amatőr szint)"
        TreeNode20.Name = "Node20"
        TreeNode20.Text = "Fűrészelt csövű shotgun (gengszter szint)"
        TreeNode21.Name = "Node21"
        TreeNode21.Text = "Fűrészelt csövű shotgun (bérgyilkos szint)"
        TreeNode22.Name = "Node55"
        TreeNode22.Text = "Fűrészelt csövű shotgun"
        TreeNode23.Name = "Node22"
        TreeNode23.Text = "SPAS12 (amatőr szint)"
        TreeNode24.Name = "Node23"
        TreeNode24.Text = "SPAS12 (gengszter szint)"
        TreeNode25.Name = "Node24"
        TreeNode25.Text = "SPAS12 (bérgyilkos szint)"
        TreeNode26.Name = "Node56"
        TreeNode26.Text = "SPAS12"
        TreeNode27.Name = "Node53"
        TreeNode27.Text = "Shotgunok"
        TreeNode28.Name = "Node25"
        TreeNode28.Text = "Micro SMG (amatőr szint)"
        TreeNode29.Name = "Node26"
        TreeNode29.Text = "Micro SMG (gengszter szint)"
        TreeNode30.Name = "Node27"
        TreeNode30.Text = "Micro SMG (bérgyilkos szint)"
        TreeNode31.Name = "Node58"
        TreeNode31.Text = "Micro SMG"
        TreeNode32.Name = "Node28"
        TreeNode32.Text = "Tec9 (amatőr szint)"
        TreeNode33.Name = "Node29"
        TreeNode33.Text = "Tec9 (gengszter szint)"
        TreeNode34.Name = "Node30"
        TreeNode34.Text = "Tec9 (bérgyilkos szint)"
        TreeNode35.Name = "Node59"
        TreeNode35.Text = "Tec9"
        TreeNode36.Name = "Node31"
        TreeNode36.Text = "SMG (amatőr szint)"
        TreeNode37.Name = "Node32"
        TreeNode37.Text = "SMG (gengszter szint)"
        TreeNode38.Name = "Node33"
        TreeNode38.Text = "SMG (bérgyilkos szint)"
        TreeNode39.Name = "Node60"
        TreeNode39.Text = "SMG"
        TreeNode40.Name = "Node57"
        TreeNode40.Text = "SMG-k"
        TreeNode41.Name = "Node34"
        TreeNode41.Text = "AK47 (amatőr szint)"
        TreeNode42.Name = "Node35"
        TreeNode42.Text = "AK47 (gengszter szint)"
        TreeNode43.Name = "Node36"
        TreeNode43.Text = "AK47 (bérgyilkos szint)"
        TreeNode44.Name = "Node62"
        TreeNode44.Text = "AK47"
        TreeNode45.Name = "Node37"
        TreeNode45.Text = "M4 (amatőr szint)"
        TreeNode46.Name = "Node38"
        TreeNode46.Text = "M4 (gengszter szint)"
        TreeNode47.Name = "Node39"
        TreeNode47.Text = "M4 (bérgyilkos szint)"
        TreeNode48.Name = "Node63"
        TreeNode48.Text = "M4"
        TreeNode49.Name = "Node61"
        TreeNode49.Text = "Gépfegyverek"
        TreeNode50.Name = "Node40"
        TreeNode50.Text = "Puska"
        TreeNode51.Name = "Node41"
        TreeNode51.Text = "Távcsöves puska"
        TreeNode52.Name = "Node64"
        TreeNode52.Text = "Puskák"
        TreeNode53.Name = "Node42"
        TreeNode53.Text = "Rakétavető"
        TreeNode54.Name = "Node43"
        TreeNode54.Text = "Hőkövetős rakétavető"
        TreeNode55.Name = "Node44"
        TreeNode55.Text = "Lángszóró"
        TreeNode56.Name = "Node45"
        TreeNode56.Text = "Minigun"
        TreeNode57.Name = "Node65"
        TreeNode57.Text = "Nehézfegyverek"
        TreeNode58.Name = "Node0"
        TreeNode58.Text = "Gránát"
        TreeNode59.Name = "Node1"
        TreeNode59.Text = "Könnygázgránát"
        TreeNode60.Name = "Node2"
        TreeNode60.Text = "Molotov-koktél"
        TreeNode61.Name = "Node46"
        TreeNode61.Text = "Robbanó töltetek"
        TreeNode62.Name = "Node66"
        TreeNode62.Text = "Robbanó fegyverek"
        TreeNode63.Name = "Node3"
        TreeNode63.Text = "Rakéta"
        TreeNode64.Name = "Node4"
        TreeNode64.Text = "Hőkövető-rakéta"
        TreeNode65.Name = "Node5"
        TreeNode65.Text = "Repülőgép-bomba"
        TreeNode66.Name = "Node47"
        TreeNode66.Text = "Spray"
        TreeNode67.Name = "Node48"
        TreeNode67.Text = "Poroltó"
        TreeNode68.Name = "Node67"
        TreeNode68.Text = "Egyéb"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode14, TreeNode27, TreeNode40, TreeNode49, TreeNode52, TreeNode57, TreeNode62, TreeNode68})
        Me.TreeView1.Size = New System.Drawing.Size(163, 365)
        Me.TreeView1.TabIndex = 27
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FájlToolStripMenuItem, Me.NyelvekToolStripMenuItem, Me.SegítségToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(622, 24)
        Me.MenuStrip1.TabIndex = 28
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FájlToolStripMenuItem
        '
        Me.FájlToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SABetallózásaToolStripMenuItem, Me.MentésToolStripMenuItem, Me.BiztonságiMásolatToolStripMenuItem, Me.ToolStripSeparator1, Me.KilépésToolStripMenuItem})
        Me.FájlToolStripMenuItem.Name = "FájlToolStripMenuItem"
        Me.FájlToolStripMenuItem.Size = New System.Drawing.Size(36, 20)
        Me.FájlToolStripMenuItem.Text = "Fájl"
        '
        'SABetallózásaToolStripMenuItem
        '
        Me.SABetallózásaToolStripMenuItem.Name = "SABetallózásaToolStripMenuItem"
        Me.SABetallózásaToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SABetallózásaToolStripMenuItem.Text = "SA betallózása"
        '
        'MentésToolStripMenuItem
        '
        Me.MentésToolStripMenuItem.Name = "MentésToolStripMenuItem"
        Me.MentésToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.MentésToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.MentésToolStripMenuItem.Text = "Mentés"
        '
        'KilépésToolStripMenuItem
        '
        Me.KilépésToolStripMenuItem.Name = "KilépésToolStripMenuItem"
        Me.KilépésToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.KilépésToolStripMenuItem.Text = "Kilépés"
        '
        'BiztonságiMásolatToolStripMenuItem
        '
        Me.BiztonságiMásolatToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KészítéseToolStripMenuItem, Me.VisszaállításaToolStripMenuItem, Me.EredetiFájlVisszaállításaToolStripMenuItem})
        Me.BiztonságiMásolatToolStripMenuItem.Name = "BiztonságiMásolatToolStripMenuItem"
        Me.BiztonságiMásolatToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.BiztonságiMásolatToolStripMenuItem.Text = "Biztonsági másolat"
        '
        'KészítéseToolStripMenuItem
        '
        Me.KészítéseToolStripMenuItem.Name = "KészítéseToolStripMenuItem"
        Me.KészítéseToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.KészítéseToolStripMenuItem.Text = "Készítése"
        '
        'VisszaállításaToolStripMenuItem
        '
        Me.VisszaállításaToolStripMenuItem.Name = "VisszaállításaToolStripMenuItem"
        Me.VisszaállításaToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.VisszaállításaToolStripMenuItem.Text = "Utolsó bizt. más. visszaállítása"
        '
        'EredetiFájlVisszaállításaToolStripMenuItem
        '
        Me.EredetiFájlVisszaállításaToolStripMenuItem.Name = "EredetiFájlVisszaállításaToolStripMenuItem"
        Me.EredetiFájlVisszaállításaToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.EredetiFájlVisszaállításaToolStripMenuItem.Text = "Eredeti fájl visszaállítása"
        '
        'NyelvekToolStripMenuItem
        '
        Me.NyelvekToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Egyébnyelv1ToolStripMenuItem, Me.Egyébnyelv2ToolStripMenuItem, Me.Egyébnyelv3ToolStripMenuItem, Me.Egyébnyelv4ToolStripMenuItem, Me.Egyébnyelv5ToolStripMenuItem, Me.Egyébnyelv6ToolStripMenuItem, Me.Egyébnyelv7ToolStripMenuItem, Me.Egyébnyelv8ToolStripMenuItem, Me.Egyébnyelv9ToolStripMenuItem})
        Me.NyelvekToolStripMenuItem.Name = "NyelvekToolStripMenuItem"
        Me.NyelvekToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.NyelvekToolStripMenuItem.Text = "Nyelvek"
        '
        'Egyébnyelv1ToolStripMenuItem
        '
        Me.Egyébnyelv1ToolStripMenuItem.Name = "Egyébnyelv1ToolStripMenuItem"
        Me.Egyébnyelv1ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Egyébnyelv1ToolStripMenuItem.Text = "English"
        '
        'Egyébnyelv2ToolStripMenuItem
        '
        Me.Egyébnyelv2ToolStripMenuItem.Name = "Egyébnyelv2ToolStripMenuItem"
        Me.Egyébnyelv2ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Egyébnyelv2ToolStripMenuItem.Text = "Egyébnyelv2"
        Me.Egyébnyelv2ToolStripMenuItem.Visible = False
        '
        'Egyébnyelv3ToolStripMenuItem
        '
        Me.Egyébnyelv3ToolStripMenuItem.Name = "Egyébnyelv3ToolStripMenuItem"
        Me.Egyébnyelv3ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Egyébnyelv3ToolStripMenuItem.Text = "Egyébnyelv3"
        Me.Egyébnyelv3ToolStripMenuItem.Visible = False
        '
        'Egyébnyelv4ToolStripMenuItem
        '
        Me.Egyébnyelv4ToolStripMenuItem.Name = "Egyébnyelv4ToolStripMenuItem"
        Me.Egyébnyelv4ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Egyébnyelv4ToolStripMenuItem.Text = "Egyébnyelv4"
        Me.Egyébnyelv4ToolStripMenuItem.Visible = False
        '
        'Egyébnyelv5ToolStripMenuItem
        '
        Me.Egyébnyelv5ToolStripMenuItem.Name = "Egyébnyelv5ToolStripMenuItem"
        Me.Egyébnyelv5ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Egyébnyelv5ToolStripMenuItem.Text = "Egyébnyelv5"
        Me.Egyébnyelv5ToolStripMenuItem.Visible = False
        '
        'Egyébnyelv6ToolStripMenuItem
        '
        Me.Egyébnyelv6ToolStripMenuItem.Name = "Egyébnyelv6ToolStripMenuItem"
        Me.Egyébnyelv6ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Egyébnyelv6ToolStripMenuItem.Text = "Egyébnyelv6"
        Me.Egyébnyelv6ToolStripMenuItem.Visible = False
        '
        'Egyébnyelv7ToolStripMenuItem
        '
        Me.Egyébnyelv7ToolStripMenuItem.Name = "Egyébnyelv7ToolStripMenuItem"
        Me.Egyébnyelv7ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Egyébnyelv7ToolStripMenuItem.Text = "Egyébnyelv7"
        Me.Egyébnyelv7ToolStripMenuItem.Visible = False
        '
        'Egyébnyelv8ToolStripMenuItem
        '
        Me.Egyébnyelv8ToolStripMenuItem.Name = "Egyébnyelv8ToolStripMenuItem"
        Me.Egyébnyelv8ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Egyébnyelv8ToolStripMenuItem.Text = "Egyébnyelv8"
        Me.Egyébnyelv8ToolStripMenuItem.Visible = False
        '
        'Egyébnyelv9ToolStripMenuItem
        '
        Me.Egyébnyelv9ToolStripMenuItem.Name = "Egyébnyelv9ToolStripMenuItem"
        Me.Egyébnyelv9ToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.Egyébnyelv9ToolStripMenuItem.Text = "Egyébnyelv9"
        Me.Egyébnyelv9ToolStripMenuItem.Visible = False
        '
        'SegítségToolStripMenuItem
        '
        Me.SegítségToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SegítségToolStripMenuItem1, Me.AProgramrólToolStripMenuItem})
        Me.SegítségToolStripMenuItem.Name = "SegítségToolStripMenuItem"
        Me.SegítségToolStripMenuItem.Size = New System.Drawing.Size(60, 20)
        Me.SegítségToolStripMenuItem.Text = "Segítség"
        '
        'SegítségToolStripMenuItem1
        '
        Me.SegítségToolStripMenuItem1.Name = "SegítségToolStripMenuItem1"
        Me.SegítségToolStripMenuItem1.Size = New System.Drawing.Size(147, 22)
        Me.SegítségToolStripMenuItem1.Text = "Súgó"
        '
        'AProgramrólToolStripMenuItem
        '
        Me.AProgramrólToolStripMenuItem.Name = "AProgramrólToolStripMenuItem"
        Me.AProgramrólToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.AProgramrólToolStripMenuItem.Text = "A programról"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"PROJECTILE", "INSTANT_HIT", "AREA_EFFECT"})
        Me.ComboBox1.Location = New System.Drawing.Point(124, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(100, 21)
        Me.ComboBox1.TabIndex = 30
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(181, 35)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(230, 100)
        Me.GroupBox1.TabIndex = 32
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Általános tulajdonságok"
        '
        'GroupBox2
        '
        Me.GroupBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.TextBox5)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.TextBox7)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.TextBox9)
        Me.GroupBox2.Location = New System.Drawing.Point(181, 141)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(230, 259)
        Me.GroupBox2.TabIndex = 33
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fegyver tulajdonságai"
        '
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.TextBox16)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.TextBox15)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.TextBox14)
        Me.GroupBox3.Location = New System.Drawing.Point(417, 35)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(196, 100)
        Me.GroupBox3.TabIndex = 34
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tüzelési irány"
        '
        'Label15
        '
        Me.Label15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label15.Location = New System.Drawing.Point(6, 74)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(78, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "Z"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox16
        '
        Me.TextBox16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox16.Location = New System.Drawing.Point(90, 71)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(100, 20)
        Me.TextBox16.TabIndex = 4
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label14.Location = New System.Drawing.Point(6, 48)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(78, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "Y"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox15
        '
        Me.TextBox15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox15.Location = New System.Drawing.Point(90, 45)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(100, 20)
        Me.TextBox15.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label13.Location = New System.Drawing.Point(6, 22)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(78, 13)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "X"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox14
        '
        Me.TextBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox14.Location = New System.Drawing.Point(90, 19)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.TextBox13)
        Me.GroupBox4.Location = New System.Drawing.Point(417, 141)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(196, 48)
        Me.GroupBox4.TabIndex = 35
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Tulajdonságok"
        '
        'Label16
        '
        Me.Label16.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label16.Location = New System.Drawing.Point(7, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(77, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Tulajdonságok"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox5
        '
        Me.GroupBox5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.TextBox21)
        Me.GroupBox5.Controls.Add(Me.TextBox20)
        Me.GroupBox5.Controls.Add(Me.TextBox19)
        Me.GroupBox5.Controls.Add(Me.TextBox18)
        Me.GroupBox5.Controls.Add(Me.TextBox22)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.TextBox17)
        Me.GroupBox5.Location = New System.Drawing.Point(417, 195)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(196, 205)
        Me.GroupBox5.TabIndex = 36
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Animáció időeloszlása"
        '
        'Label20
        '
        Me.Label20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label20.Location = New System.Drawing.Point(6, 152)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(78, 13)
        Me.Label20.TabIndex = 24
        Me.Label20.Text = "Tűz 2"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label21.Location = New System.Drawing.Point(6, 126)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(78, 13)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "Stop 2"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label22.Location = New System.Drawing.Point(6, 100)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(78, 13)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "Start 2"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label19.Location = New System.Drawing.Point(6, 74)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(78, 13)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "Tűz"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label18.Location = New System.Drawing.Point(9, 48)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(75, 13)
        Me.Label18.TabIndex = 20
        Me.Label18.Text = "Stop"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox21
        '
        Me.TextBox21.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox21.Location = New System.Drawing.Point(90, 123)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(100, 20)
        Me.TextBox21.TabIndex = 19
        '
        'TextBox20
        '
        Me.TextBox20.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox20.Location = New System.Drawing.Point(90, 97)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(100, 20)
        Me.TextBox20.TabIndex = 18
        '
        'TextBox19
        '
        Me.TextBox19.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox19.Location = New System.Drawing.Point(90, 71)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(100, 20)
        Me.TextBox19.TabIndex = 17
        '
        'TextBox18
        '
        Me.TextBox18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox18.Location = New System.Drawing.Point(90, 45)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(100, 20)
        Me.TextBox18.TabIndex = 16
        '
        'TextBox22
        '
        Me.TextBox22.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox22.Location = New System.Drawing.Point(90, 149)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(100, 20)
        Me.TextBox22.TabIndex = 15
        '
        'Label17
        '
        Me.Label17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.Location = New System.Drawing.Point(6, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(78, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Start"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox17
        '
        Me.TextBox17.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox17.Location = New System.Drawing.Point(90, 19)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(100, 20)
        Me.TextBox17.TabIndex = 14
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(170, 6)
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(622, 409)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TreeView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(630, 443)
        Me.Name = "Form1"
        Me.Text = "SA Ammunation Tool"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FájlToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MentésToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KilépésToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SegítségToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SegítségToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AProgramrólToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents NyelvekToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Egyébnyelv1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Egyébnyelv2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Egyébnyelv3ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Egyébnyelv4ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Egyébnyelv5ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Egyébnyelv6ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Egyébnyelv7ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Egyébnyelv8ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Egyébnyelv9ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SABetallózásaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BiztonságiMásolatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KészítéseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VisszaállításaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EredetiFájlVisszaállításaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator

End Class
