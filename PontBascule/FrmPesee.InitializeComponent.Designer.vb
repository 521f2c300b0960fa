Partial Class FrmPesee
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPesee))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.TextBoxSacSains = New System.Windows.Forms.TextBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.TextBoxSacDechires = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TextBoxSacRecond = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.TextBoxCoefRecond = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.TextBoxTareHab = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.TextBoxMarque = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBoxLotBrousse = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.rdBtnPE = New System.Windows.Forms.RadioButton()
        Me.rdBtnGE = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBoxTransitaire = New System.Windows.Forms.TextBox()
        Me.cmbCodeCieMaritime = New System.Windows.Forms.ComboBox()
        Me.cmbLibelleCieMaritime = New System.Windows.Forms.ComboBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.PicRetour = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.TextBoxTicket = New System.Windows.Forms.TextBox()
        Me.Monitor = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.ComboCampagne = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBoxPesee = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.TabAnalyse = New System.Windows.Forms.TabControl()
        Me.TabPageCacao = New System.Windows.Forms.TabPage()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.TxtBoxTauxRefactME = New System.Windows.Forms.TextBox()
        Me.TextBoxHumidite = New System.Windows.Forms.TextBox()
        Me.ComboGrade = New System.Windows.Forms.ComboBox()
        Me.TextBoxRefaction = New System.Windows.Forms.TextBox()
        Me.TextBoxControle = New System.Windows.Forms.TextBox()
        Me.TextBoxDateAnalyse = New System.Windows.Forms.MaskedTextBox()
        Me.TextBoxEchantillon = New System.Windows.Forms.TextBox()
        Me.TextBoxNumeroAnalyse = New System.Windows.Forms.TextBox()
        Me.TxtBoxTauxRefactH = New System.Windows.Forms.TextBox()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBoxViolettes = New System.Windows.Forms.TextBox()
        Me.TextBoxDefectueux = New System.Windows.Forms.TextBox()
        Me.TextBoxPlates = New System.Windows.Forms.TextBox()
        Me.TextBoxGermees = New System.Windows.Forms.TextBox()
        Me.TextBoxMitees = New System.Windows.Forms.TextBox()
        Me.TextBoxArdoises = New System.Windows.Forms.TextBox()
        Me.TextBoxMoisies = New System.Windows.Forms.TextBox()
        Me.TextBoxBrisures = New System.Windows.Forms.TextBox()
        Me.TextBoxMatEtrang = New System.Windows.Forms.TextBox()
        Me.TextBoxGrainnage = New System.Windows.Forms.TextBox()
        Me.TabPageCafe = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.TxtBoxControle = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.TxtBoxEchantillon = New System.Windows.Forms.TextBox()
        Me.TxtBoxNumeroAnalyse = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TxtBoxDateAnalyse = New System.Windows.Forms.MaskedTextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPageHorsNormes = New System.Windows.Forms.TabPage()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TxtBoxGrainsIndesirables = New System.Windows.Forms.TextBox()
        Me.TxtBoxGrainsScolytes = New System.Windows.Forms.TextBox()
        Me.TxtBoxGrainsSombres = New System.Windows.Forms.TextBox()
        Me.TxtBoxBrisures = New System.Windows.Forms.TextBox()
        Me.TxtBoxGrainsNoirs = New System.Windows.Forms.TextBox()
        Me.TxtBoxDemiSombres = New System.Windows.Forms.TextBox()
        Me.TxtBoxGrainsSpongieux = New System.Windows.Forms.TextBox()
        Me.TxtBoxGrainsImmatures = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TxtBoxTotalHorsNormes = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TxtTauxRefactionME = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.txtDechets = New System.Windows.Forms.TextBox()
        Me.txtPeaux = New System.Windows.Forms.TextBox()
        Me.txtCoque = New System.Windows.Forms.TextBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.txtDemiCerise = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.txtCerise = New System.Windows.Forms.TextBox()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.txtParches = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.txtMicroBrisures = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.txtMatieresEtrangeres = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.txtCafeVert = New System.Windows.Forms.TextBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.ComboGradeCafe = New System.Windows.Forms.ComboBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtHN = New System.Windows.Forms.TextBox()
        Me.txtTamisBase = New System.Windows.Forms.TextBox()
        Me.txtG4 = New System.Windows.Forms.TextBox()
        Me.txtTamis10 = New System.Windows.Forms.TextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.txtG3 = New System.Windows.Forms.TextBox()
        Me.txtTamis12 = New System.Windows.Forms.TextBox()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.txtG2 = New System.Windows.Forms.TextBox()
        Me.txtTamis14 = New System.Windows.Forms.TextBox()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.txtG1 = New System.Windows.Forms.TextBox()
        Me.txtTamis16 = New System.Windows.Forms.TextBox()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.txtG0 = New System.Windows.Forms.TextBox()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.txtTamis18 = New System.Windows.Forms.TextBox()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.TxtBoxTauxRefaction = New System.Windows.Forms.TextBox()
        Me.TxtBoxHumidite = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.TabPageEmpo = New System.Windows.Forms.TabPage()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBoxNumLot = New System.Windows.Forms.TextBox()
        Me.Panel17 = New System.Windows.Forms.Panel()
        Me.TextBoxPlombB = New System.Windows.Forms.TextBox()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.TextBoxTareContB = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBoxContB = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.TextBoxTareContA = New System.Windows.Forms.TextBox()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBoxContA = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TextBoxPlombA = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBoxRecolte = New System.Windows.Forms.TextBox()
        Me.TextBoxBooking = New System.Windows.Forms.TextBox()
        Me.TextBoxOt = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.TextBoxDossier = New System.Windows.Forms.TextBox()
        Me.TextBoxLivraison = New System.Windows.Forms.TextBox()
        Me.TextBoxFo = New System.Windows.Forms.TextBox()
        Me.TextBoxDestNavire = New System.Windows.Forms.TextBox()
        Me.TextBoxNavire = New System.Windows.Forms.TextBox()
        Me.TextBoxAconier = New System.Windows.Forms.TextBox()
        Me.TextBoxPort = New System.Windows.Forms.TextBox()
        Me.TabPageAucun = New System.Windows.Forms.TabPage()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ComboCodeProduit = New System.Windows.Forms.ComboBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.ComboPem = New System.Windows.Forms.ComboBox()
        Me.ComboCodeExp = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.ComboEmball = New System.Windows.Forms.ComboBox()
        Me.ComboExportateur = New System.Windows.Forms.ComboBox()
        Me.ComboCodeCli = New System.Windows.Forms.ComboBox()
        Me.ComboCodeF = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboMvt = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ComboProduit = New System.Windows.Forms.ComboBox()
        Me.ComboFournisseur = New System.Windows.Forms.ComboBox()
        Me.ComboClient = New System.Windows.Forms.ComboBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.ComboConformite = New System.Windows.Forms.ComboBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TextBoxRefacTotal = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBoxPoidsNetAccepte = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBoxDateP2 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TextBoxRefactionHum = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBoxPeseur2 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.TextBoxPeseur = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TextBoxDateP1 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBoxPoids1 = New System.Windows.Forms.TextBox()
        Me.TextBoxRefactionQlte = New System.Windows.Forms.TextBox()
        Me.TextBoxPoidsNet = New System.Windows.Forms.TextBox()
        Me.TextBoxPoidsDecl = New System.Windows.Forms.TextBox()
        Me.TextBoxTarePal = New System.Windows.Forms.TextBox()
        Me.TextBoxPoidsBrut = New System.Windows.Forms.TextBox()
        Me.TextBoxPoids2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBoxSacAcceptes = New System.Windows.Forms.TextBox()
        Me.TextBoxSacRejetes = New System.Windows.Forms.TextBox()
        Me.TextBoxTareEmb = New System.Windows.Forms.TextBox()
        Me.TextBoxDiffSac = New System.Windows.Forms.TextBox()
        Me.TextBoxSacDecharges = New System.Windows.Forms.TextBox()
        Me.TextBoxSacDeclares = New System.Windows.Forms.TextBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.ComboRemorque = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.ComboTransporteur = New System.Windows.Forms.ComboBox()
        Me.TextBoxCnssement = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBoxPiece = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboChauffeur = New System.Windows.Forms.ComboBox()
        Me.ComboDestination = New System.Windows.Forms.ComboBox()
        Me.ComboProvenance = New System.Windows.Forms.ComboBox()
        Me.ComboVehicule = New System.Windows.Forms.ComboBox()
        Me.ComboAcceptation = New System.Windows.Forms.ComboBox()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btn_VersReglement = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Btn_Enregistrer = New System.Windows.Forms.Button()
        Me.Btn_Imprimer = New System.Windows.Forms.Button()
        Me.Btn_Nouveau = New System.Windows.Forms.Button()
        Me.Btn_Capture = New System.Windows.Forms.Button()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        CType(Me.PicRetour, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.TabAnalyse.SuspendLayout()
        Me.TabPageCacao.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.TabPageCafe.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPageHorsNormes.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.TabPageEmpo.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 18.94977!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 81.05023!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 13.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Panel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel5, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel10, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ToolStrip1, 1, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 13.73534!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 86.26466!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 19.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1331, 660)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.Bg_Office12
        Me.Panel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel2.Controls.Add(Me.Panel9)
        Me.Panel2.Controls.Add(Me.TextBox2)
        Me.Panel2.Controls.Add(Me.DateTimePicker1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.TreeView1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(11, 91)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(242, 546)
        Me.Panel2.TabIndex = 60
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(10, 372)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(90, 13)
        Me.Label63.TabIndex = 95
        Me.Label63.Text = "CIE MARITIME"
        Me.Panel16.Controls.Add(Me.Label63)
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.PicRetour)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel9.Location = New System.Drawing.Point(0, 418)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(242, 128)
        Me.Panel9.TabIndex = 70
        '
        'PicRetour
        '
        Me.PicRetour.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PicRetour.Image = My.Resources.Resources.Plantation
        Me.PicRetour.Location = New System.Drawing.Point(78, 9)
        Me.PicRetour.Name = "PicRetour"
        Me.PicRetour.Size = New System.Drawing.Size(111, 116)
        Me.PicRetour.TabIndex = 69
        Me.PicRetour.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(121, 269)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(68, 20)
        Me.TextBox2.TabIndex = 108
        Me.TextBox2.Visible = False
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(6, 338)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(236, 20)
        Me.DateTimePicker1.TabIndex = 68
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!)
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 19)
        Me.Label1.TabIndex = 67
        Me.Label1.Text = "EN ATTENTE"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(125, 4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(54, 23)
        Me.TextBox1.TabIndex = 66
        '
        'TreeView1
        '
        Me.TreeView1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.TreeView1.ImageKey = "btSupprimer22.png"
        Me.TreeView1.ImageList = Me.ImageList1
        Me.TreeView1.Location = New System.Drawing.Point(8, 46)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(234, 203)
        Me.TreeView1.TabIndex = 1
        '
        'ImageList1
        '
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.LV_LogoSideWizard_00
        Me.Panel3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel3.Controls.Add(Me.Label62)
        Me.Panel3.Controls.Add(Me.Label53)
        Me.Panel3.Controls.Add(Me.TextBoxTicket)
        Me.Panel3.Controls.Add(Me.Monitor)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.ComboCampagne)
        Me.Panel3.Controls.Add(Me.Label28)
        Me.Panel3.Controls.Add(Me.TextBoxPesee)
        Me.Panel3.Location = New System.Drawing.Point(259, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1039, 73)
        Me.Panel3.TabIndex = 61
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(38, 3)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(503, 63)
        Me.Label62.TabIndex = 114
        Me.Label62.Text = "PESEE"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(597, 11)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(101, 24)
        Me.Label53.TabIndex = 113
        Me.Label53.Text = "N° TICKET"
        '
        'TextBoxTicket
        '
        Me.TextBoxTicket.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxTicket.Location = New System.Drawing.Point(595, 42)
        Me.TextBoxTicket.Name = "TextBoxTicket"
        Me.TextBoxTicket.ReadOnly = True
        Me.TextBoxTicket.Size = New System.Drawing.Size(149, 26)
        Me.TextBoxTicket.TabIndex = 112
        Me.TextBoxTicket.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Monitor
        '
        Me.Monitor.Font = New System.Drawing.Font("Arial Narrow", 40.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Monitor.ForeColor = System.Drawing.Color.Red
        Me.Monitor.Location = New System.Drawing.Point(5, 2)
        Me.Monitor.Name = "Monitor"
        Me.Monitor.ReadOnly = True
        Me.Monitor.Size = New System.Drawing.Size(560, 69)
        Me.Monitor.TabIndex = 11
        Me.Monitor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(765, 45)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(118, 24)
        Me.Label14.TabIndex = 90
        Me.Label14.Text = "CAMPAGNE"
        '
        'ComboCampagne
        '
        Me.ComboCampagne.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCampagne.FormattingEnabled = True
        Me.ComboCampagne.Location = New System.Drawing.Point(904, 42)
        Me.ComboCampagne.Name = "ComboCampagne"
        Me.ComboCampagne.Size = New System.Drawing.Size(110, 28)
        Me.ComboCampagne.TabIndex = 89
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(765, 9)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(106, 24)
        Me.Label28.TabIndex = 78
        Me.Label28.Text = "N° PESEE"
        '
        'TextBoxPesee
        '
        Me.TextBoxPesee.Enabled = False
        Me.TextBoxPesee.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPesee.Location = New System.Drawing.Point(904, 9)
        Me.TextBoxPesee.Name = "TextBoxPesee"
        Me.TextBoxPesee.ReadOnly = True
        Me.TextBoxPesee.Size = New System.Drawing.Size(110, 26)
        Me.TextBoxPesee.TabIndex = 77
        Me.TextBoxPesee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel5
        '
        Me.Panel5.Controls.Add(Me.TabAnalyse)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Label114)
        Me.Panel5.Controls.Add(Me.ComboConformite)
        Me.Panel5.Controls.Add(Me.Label48)
        Me.Panel5.Controls.Add(Me.Panel7)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.ComboAcceptation)
        Me.Panel5.Controls.Add(Me.ShapeContainer2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(259, 91)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1055, 546)
        Me.Panel5.TabIndex = 63
        '
        'TabAnalyse
        '
        Me.TabAnalyse.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabAnalyse.Controls.Add(Me.TabPageCacao)
        Me.TabAnalyse.Controls.Add(Me.TabPageCafe)
        Me.TabAnalyse.Controls.Add(Me.TabPageEmpo)
        Me.TabAnalyse.Controls.Add(Me.TabPageAucun)
        Me.TabAnalyse.Location = New System.Drawing.Point(603, 194)
        Me.TabAnalyse.Name = "TabAnalyse"
        Me.TabAnalyse.SelectedIndex = 0
        Me.TabAnalyse.Size = New System.Drawing.Size(418, 385)
        Me.TabAnalyse.TabIndex = 69
        '
        'TabPageCacao
        '
        Me.TabPageCacao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageCacao.Controls.Add(Me.Panel13)
        Me.TabPageCacao.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabPageCacao.Location = New System.Drawing.Point(4, 25)
        Me.TabPageCacao.Name = "TabPageCacao"
        Me.TabPageCacao.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCacao.Size = New System.Drawing.Size(410, 356)
        Me.TabPageCacao.TabIndex = 0
        Me.TabPageCacao.Text = "ANALYSE CACAO"
        Me.TabPageCacao.UseVisualStyleBackColor = True
        '
        'Panel13
        '
        Me.Panel13.Controls.Add(Me.TxtBoxTauxRefactME)
        Me.Panel13.Controls.Add(Me.TextBoxHumidite)
        Me.Panel13.Controls.Add(Me.ComboGrade)
        Me.Panel13.Controls.Add(Me.TextBoxRefaction)
        Me.Panel13.Controls.Add(Me.TextBoxControle)
        Me.Panel13.Controls.Add(Me.TextBoxDateAnalyse)
        Me.Panel13.Controls.Add(Me.TextBoxEchantillon)
        Me.Panel13.Controls.Add(Me.TextBoxNumeroAnalyse)
        Me.Panel13.Controls.Add(Me.TxtBoxTauxRefactH)
        Me.Panel13.Controls.Add(Me.Label113)
        Me.Panel13.Controls.Add(Me.Label51)
        Me.Panel13.Controls.Add(Me.Label50)
        Me.Panel13.Controls.Add(Me.Label49)
        Me.Panel13.Controls.Add(Me.Label47)
        Me.Panel13.Controls.Add(Me.Label46)
        Me.Panel13.Controls.Add(Me.Label45)
        Me.Panel13.Controls.Add(Me.Label43)
        Me.Panel13.Controls.Add(Me.Label42)
        Me.Panel13.Controls.Add(Me.Label41)
        Me.Panel13.Controls.Add(Me.Label40)
        Me.Panel13.Controls.Add(Me.Label39)
        Me.Panel13.Controls.Add(Me.Label38)
        Me.Panel13.Controls.Add(Me.Label37)
        Me.Panel13.Controls.Add(Me.Label36)
        Me.Panel13.Controls.Add(Me.Label35)
        Me.Panel13.Controls.Add(Me.Label34)
        Me.Panel13.Controls.Add(Me.Label33)
        Me.Panel13.Controls.Add(Me.TextBoxViolettes)
        Me.Panel13.Controls.Add(Me.TextBoxDefectueux)
        Me.Panel13.Controls.Add(Me.TextBoxPlates)
        Me.Panel13.Controls.Add(Me.TextBoxGermees)
        Me.Panel13.Controls.Add(Me.TextBoxMitees)
        Me.Panel13.Controls.Add(Me.TextBoxArdoises)
        Me.Panel13.Controls.Add(Me.TextBoxMoisies)
        Me.Panel13.Controls.Add(Me.TextBoxBrisures)
        Me.Panel13.Controls.Add(Me.TextBoxMatEtrang)
        Me.Panel13.Controls.Add(Me.TextBoxGrainnage)
        Me.Panel13.Location = New System.Drawing.Point(3, -1)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(389, 348)
        Me.Panel13.TabIndex = 44
        '
        'TxtBoxTauxRefactME
        '
        Me.TxtBoxTauxRefactME.Location = New System.Drawing.Point(171, 66)
        Me.TxtBoxTauxRefactME.Name = "TxtBoxTauxRefactME"
        Me.TxtBoxTauxRefactME.Size = New System.Drawing.Size(68, 21)
        Me.TxtBoxTauxRefactME.TabIndex = 47
        Me.TxtBoxTauxRefactME.Text = "0"
        Me.TxtBoxTauxRefactME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxHumidite
        '
        Me.TextBoxHumidite.Location = New System.Drawing.Point(100, 22)
        Me.TextBoxHumidite.Name = "TextBoxHumidite"
        Me.TextBoxHumidite.Size = New System.Drawing.Size(54, 21)
        Me.TextBoxHumidite.TabIndex = 4
        Me.TextBoxHumidite.Tag = "Num"
        Me.TextBoxHumidite.Text = "0"
        Me.TextBoxHumidite.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboGrade
        '
        Me.ComboGrade.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboGrade.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboGrade.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ComboGrade.ForeColor = System.Drawing.Color.Red
        Me.ComboGrade.FormattingEnabled = True
        Me.ComboGrade.Items.AddRange(New Object() {"SG", "G1", "G2"})
        Me.ComboGrade.Location = New System.Drawing.Point(265, 263)
        Me.ComboGrade.Name = "ComboGrade"
        Me.ComboGrade.Size = New System.Drawing.Size(84, 24)
        Me.ComboGrade.TabIndex = 20
        '
        'TextBoxRefaction
        '
        Me.TextBoxRefaction.Location = New System.Drawing.Point(267, 224)
        Me.TextBoxRefaction.Name = "TextBoxRefaction"
        Me.TextBoxRefaction.ReadOnly = True
        Me.TextBoxRefaction.Size = New System.Drawing.Size(82, 21)
        Me.TextBoxRefaction.TabIndex = 19
        Me.TextBoxRefaction.Text = "0"
        Me.TextBoxRefaction.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxControle
        '
        Me.TextBoxControle.Location = New System.Drawing.Point(262, 188)
        Me.TextBoxControle.Name = "TextBoxControle"
        Me.TextBoxControle.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxControle.TabIndex = 18
        '
        'TextBoxDateAnalyse
        '
        Me.TextBoxDateAnalyse.Location = New System.Drawing.Point(263, 118)
        Me.TextBoxDateAnalyse.Mask = "00/00/0000"
        Me.TextBoxDateAnalyse.Name = "TextBoxDateAnalyse"
        Me.TextBoxDateAnalyse.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxDateAnalyse.TabIndex = 17
        Me.TextBoxDateAnalyse.ValidatingType = GetType(Date)
        '
        'TextBoxEchantillon
        '
        Me.TextBoxEchantillon.Location = New System.Drawing.Point(263, 67)
        Me.TextBoxEchantillon.Name = "TextBoxEchantillon"
        Me.TextBoxEchantillon.Size = New System.Drawing.Size(101, 21)
        Me.TextBoxEchantillon.TabIndex = 16
        '
        'TextBoxNumeroAnalyse
        '
        Me.TextBoxNumeroAnalyse.Location = New System.Drawing.Point(264, 22)
        Me.TextBoxNumeroAnalyse.Name = "TextBoxNumeroAnalyse"
        Me.TextBoxNumeroAnalyse.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxNumeroAnalyse.TabIndex = 15
        '
        'TxtBoxTauxRefactH
        '
        Me.TxtBoxTauxRefactH.Location = New System.Drawing.Point(171, 22)
        Me.TxtBoxTauxRefactH.Name = "TxtBoxTauxRefactH"
        Me.TxtBoxTauxRefactH.Size = New System.Drawing.Size(68, 21)
        Me.TxtBoxTauxRefactH.TabIndex = 40
        Me.TxtBoxTauxRefactH.Tag = "Num"
        Me.TxtBoxTauxRefactH.Text = "0"
        Me.TxtBoxTauxRefactH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(160, 5)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(92, 13)
        Me.Label113.TabIndex = 39
        Me.Label113.Text = "Taux Refaction"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(271, 3)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(96, 13)
        Me.Label51.TabIndex = 37
        Me.Label51.Text = "NumeroAnalyse"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(257, 51)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(96, 13)
        Me.Label50.TabIndex = 36
        Me.Label50.Text = "CodeEchantillon"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(261, 159)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(81, 13)
        Me.Label49.TabIndex = 35
        Me.Label49.Text = "Controle Qlte"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(3, 73)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(73, 13)
        Me.Label47.TabIndex = 33
        Me.Label47.Text = "Mat_Etrang"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(3, 48)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(65, 13)
        Me.Label46.TabIndex = 32
        Me.Label46.Text = "Grainnage"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(3, 25)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(58, 13)
        Me.Label45.TabIndex = 31
        Me.Label45.Text = "Humidite"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label43.ForeColor = System.Drawing.Color.Red
        Me.Label43.Location = New System.Drawing.Point(165, 267)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 17)
        Me.Label43.TabIndex = 29
        Me.Label43.Text = "Grade"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(163, 228)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(96, 13)
        Me.Label42.TabIndex = 28
        Me.Label42.Text = "Refact Cumulee"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(4, 267)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(57, 13)
        Me.Label41.TabIndex = 27
        Me.Label41.Text = "Violettes"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(3, 243)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(72, 13)
        Me.Label40.TabIndex = 26
        Me.Label40.Text = "Defectueux"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(3, 219)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(42, 13)
        Me.Label39.TabIndex = 25
        Me.Label39.Text = "Plates"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(3, 195)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(58, 13)
        Me.Label38.TabIndex = 24
        Me.Label38.Text = "Germees"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(3, 172)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(45, 13)
        Me.Label37.TabIndex = 23
        Me.Label37.Text = "Mitees"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(3, 148)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(56, 13)
        Me.Label36.TabIndex = 22
        Me.Label36.Text = "Ardoises"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(3, 122)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(49, 13)
        Me.Label35.TabIndex = 21
        Me.Label35.Text = "Moisies"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(3, 97)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(53, 13)
        Me.Label34.TabIndex = 20
        Me.Label34.Text = "Brisures"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(261, 99)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(82, 13)
        Me.Label33.TabIndex = 19
        Me.Label33.Text = "Date Analyse"
        '
        'TextBoxViolettes
        '
        Me.TextBoxViolettes.Location = New System.Drawing.Point(100, 265)
        Me.TextBoxViolettes.Name = "TextBoxViolettes"
        Me.TextBoxViolettes.Size = New System.Drawing.Size(54, 21)
        Me.TextBoxViolettes.TabIndex = 14
        Me.TextBoxViolettes.Tag = "Num"
        Me.TextBoxViolettes.Text = "0"
        Me.TextBoxViolettes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxDefectueux
        '
        Me.TextBoxDefectueux.Location = New System.Drawing.Point(99, 240)
        Me.TextBoxDefectueux.Name = "TextBoxDefectueux"
        Me.TextBoxDefectueux.Size = New System.Drawing.Size(54, 21)
        Me.TextBoxDefectueux.TabIndex = 13
        Me.TextBoxDefectueux.Tag = "Num"
        Me.TextBoxDefectueux.Text = "0"
        Me.TextBoxDefectueux.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPlates
        '
        Me.TextBoxPlates.Location = New System.Drawing.Point(99, 217)
        Me.TextBoxPlates.Name = "TextBoxPlates"
        Me.TextBoxPlates.Size = New System.Drawing.Size(54, 21)
        Me.TextBoxPlates.TabIndex = 12
        Me.TextBoxPlates.Tag = "Num"
        Me.TextBoxPlates.Text = "0"
        Me.TextBoxPlates.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxGermees
        '
        Me.TextBoxGermees.Location = New System.Drawing.Point(100, 193)
        Me.TextBoxGermees.Name = "TextBoxGermees"
        Me.TextBoxGermees.Size = New System.Drawing.Size(54, 21)
        Me.TextBoxGermees.TabIndex = 11
        Me.TextBoxGermees.Tag = "Num"
        Me.TextBoxGermees.Text = "0"
        Me.TextBoxGermees.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxMitees
        '
        Me.TextBoxMitees.Location = New System.Drawing.Point(100, 170)
        Me.TextBoxMitees.Name = "TextBoxMitees"
        Me.TextBoxMitees.Size = New System.Drawing.Size(54, 21)
        Me.TextBoxMitees.TabIndex = 10
        Me.TextBoxMitees.Tag = "Num"
        Me.TextBoxMitees.Text = "0"
        Me.TextBoxMitees.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxArdoises
        '
        Me.TextBoxArdoises.Location = New System.Drawing.Point(100, 145)
        Me.TextBoxArdoises.Name = "TextBoxArdoises"
        Me.TextBoxArdoises.Size = New System.Drawing.Size(54, 21)
        Me.TextBoxArdoises.TabIndex = 9
        Me.TextBoxArdoises.Tag = "Num"
        Me.TextBoxArdoises.Text = "0"
        Me.TextBoxArdoises.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxMoisies
        '
        Me.TextBoxMoisies.Location = New System.Drawing.Point(100, 121)
        Me.TextBoxMoisies.Name = "TextBoxMoisies"
        Me.TextBoxMoisies.Size = New System.Drawing.Size(54, 21)
        Me.TextBoxMoisies.TabIndex = 8
        Me.TextBoxMoisies.Tag = "Num"
        Me.TextBoxMoisies.Text = "0"
        Me.TextBoxMoisies.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxBrisures
        '
        Me.TextBoxBrisures.Location = New System.Drawing.Point(100, 97)
        Me.TextBoxBrisures.Name = "TextBoxBrisures"
        Me.TextBoxBrisures.Size = New System.Drawing.Size(54, 21)
        Me.TextBoxBrisures.TabIndex = 7
        Me.TextBoxBrisures.Tag = "Num"
        Me.TextBoxBrisures.Text = "0"
        Me.TextBoxBrisures.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxMatEtrang
        '
        Me.TextBoxMatEtrang.Location = New System.Drawing.Point(100, 70)
        Me.TextBoxMatEtrang.Name = "TextBoxMatEtrang"
        Me.TextBoxMatEtrang.Size = New System.Drawing.Size(54, 21)
        Me.TextBoxMatEtrang.TabIndex = 6
        Me.TextBoxMatEtrang.Tag = "Num"
        Me.TextBoxMatEtrang.Text = "0"
        Me.TextBoxMatEtrang.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxGrainnage
        '
        Me.TextBoxGrainnage.Location = New System.Drawing.Point(100, 46)
        Me.TextBoxGrainnage.Name = "TextBoxGrainnage"
        Me.TextBoxGrainnage.Size = New System.Drawing.Size(54, 21)
        Me.TextBoxGrainnage.TabIndex = 5
        Me.TextBoxGrainnage.Tag = "Num"
        Me.TextBoxGrainnage.Text = "0"
        Me.TextBoxGrainnage.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPageCafe
        '
        Me.TabPageCafe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageCafe.Controls.Add(Me.Panel11)
        Me.TabPageCafe.Controls.Add(Me.Panel12)
        Me.TabPageCafe.Controls.Add(Me.Panel14)
        Me.TabPageCafe.Location = New System.Drawing.Point(4, 25)
        Me.TabPageCafe.Name = "TabPageCafe"
        Me.TabPageCafe.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageCafe.Size = New System.Drawing.Size(410, 356)
        Me.TabPageCafe.TabIndex = 1
        Me.TabPageCafe.Text = "ANALYSE CAFE"
        Me.TabPageCafe.UseVisualStyleBackColor = True
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.TxtBoxControle)
        Me.Panel11.Controls.Add(Me.Label58)
        Me.Panel11.Controls.Add(Me.Label82)
        Me.Panel11.Controls.Add(Me.TxtBoxEchantillon)
        Me.Panel11.Controls.Add(Me.TxtBoxNumeroAnalyse)
        Me.Panel11.Controls.Add(Me.Label81)
        Me.Panel11.Controls.Add(Me.TxtBoxDateAnalyse)
        Me.Panel11.Controls.Add(Me.Label80)
        Me.Panel11.Location = New System.Drawing.Point(2, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(419, 58)
        Me.Panel11.TabIndex = 5
        '
        'TxtBoxControle
        '
        Me.TxtBoxControle.Location = New System.Drawing.Point(92, 33)
        Me.TxtBoxControle.Name = "TxtBoxControle"
        Me.TxtBoxControle.Size = New System.Drawing.Size(89, 20)
        Me.TxtBoxControle.TabIndex = 36
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(4, 37)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(68, 13)
        Me.Label58.TabIndex = 37
        Me.Label58.Text = "Controle Qlte"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(180, 36)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(94, 13)
        Me.Label82.TabIndex = 5
        Me.Label82.Text = "Code d'echantillon"
        '
        'TxtBoxEchantillon
        '
        Me.TxtBoxEchantillon.Location = New System.Drawing.Point(290, 32)
        Me.TxtBoxEchantillon.Name = "TxtBoxEchantillon"
        Me.TxtBoxEchantillon.Size = New System.Drawing.Size(100, 20)
        Me.TxtBoxEchantillon.TabIndex = 4
        '
        'TxtBoxNumeroAnalyse
        '
        Me.TxtBoxNumeroAnalyse.Location = New System.Drawing.Point(290, 4)
        Me.TxtBoxNumeroAnalyse.Name = "TxtBoxNumeroAnalyse"
        Me.TxtBoxNumeroAnalyse.Size = New System.Drawing.Size(100, 20)
        Me.TxtBoxNumeroAnalyse.TabIndex = 3
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(195, 7)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(76, 13)
        Me.Label81.TabIndex = 2
        Me.Label81.Text = "Num d'analyse"
        '
        'TxtBoxDateAnalyse
        '
        Me.TxtBoxDateAnalyse.Location = New System.Drawing.Point(95, 4)
        Me.TxtBoxDateAnalyse.Mask = "00/00/0000"
        Me.TxtBoxDateAnalyse.Name = "TxtBoxDateAnalyse"
        Me.TxtBoxDateAnalyse.Size = New System.Drawing.Size(86, 20)
        Me.TxtBoxDateAnalyse.TabIndex = 1
        Me.TxtBoxDateAnalyse.ValidatingType = GetType(Date)
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(1, 7)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(77, 13)
        Me.Label80.TabIndex = 0
        Me.Label80.Text = "Date d'analyse"
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.TabControl3)
        Me.Panel12.Location = New System.Drawing.Point(3, 97)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(402, 267)
        Me.Panel12.TabIndex = 4
        '
        'TabControl3
        '
        Me.TabControl3.Controls.Add(Me.TabPageHorsNormes)
        Me.TabControl3.Controls.Add(Me.TabPage2)
        Me.TabControl3.Controls.Add(Me.TabPage3)
        Me.TabControl3.Controls.Add(Me.TabPage4)
        Me.TabControl3.Location = New System.Drawing.Point(3, 3)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        Me.TabControl3.Size = New System.Drawing.Size(386, 241)
        Me.TabControl3.TabIndex = 0
        '
        'TabPageHorsNormes
        '
        Me.TabPageHorsNormes.Controls.Add(Me.Label85)
        Me.TabPageHorsNormes.Controls.Add(Me.Label86)
        Me.TabPageHorsNormes.Controls.Add(Me.Label87)
        Me.TabPageHorsNormes.Controls.Add(Me.Label88)
        Me.TabPageHorsNormes.Controls.Add(Me.Label89)
        Me.TabPageHorsNormes.Controls.Add(Me.Label90)
        Me.TabPageHorsNormes.Controls.Add(Me.Label91)
        Me.TabPageHorsNormes.Controls.Add(Me.Label84)
        Me.TabPageHorsNormes.Controls.Add(Me.TxtBoxGrainsIndesirables)
        Me.TabPageHorsNormes.Controls.Add(Me.TxtBoxGrainsScolytes)
        Me.TabPageHorsNormes.Controls.Add(Me.TxtBoxGrainsSombres)
        Me.TabPageHorsNormes.Controls.Add(Me.TxtBoxBrisures)
        Me.TabPageHorsNormes.Controls.Add(Me.TxtBoxGrainsNoirs)
        Me.TabPageHorsNormes.Controls.Add(Me.TxtBoxDemiSombres)
        Me.TabPageHorsNormes.Controls.Add(Me.TxtBoxGrainsSpongieux)
        Me.TabPageHorsNormes.Controls.Add(Me.TxtBoxGrainsImmatures)
        Me.TabPageHorsNormes.Controls.Add(Me.Label83)
        Me.TabPageHorsNormes.Controls.Add(Me.TxtBoxTotalHorsNormes)
        Me.TabPageHorsNormes.Location = New System.Drawing.Point(4, 22)
        Me.TabPageHorsNormes.Name = "TabPageHorsNormes"
        Me.TabPageHorsNormes.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageHorsNormes.Size = New System.Drawing.Size(378, 215)
        Me.TabPageHorsNormes.TabIndex = 0
        Me.TabPageHorsNormes.Text = "HORS NORMES"
        Me.TabPageHorsNormes.UseVisualStyleBackColor = True
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(180, 164)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(83, 16)
        Me.Label85.TabIndex = 47
        Me.Label85.Text = "8 - Brisures"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(178, 131)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(79, 13)
        Me.Label86.TabIndex = 46
        Me.Label86.Text = "7 - Grs scolytes"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(178, 99)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(88, 13)
        Me.Label87.TabIndex = 45
        Me.Label87.Text = "6 - Grs immatures"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(178, 58)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(89, 13)
        Me.Label88.TabIndex = 44
        Me.Label88.Text = "5 - Grs spongieux"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(0, 166)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(96, 13)
        Me.Label89.TabIndex = 43
        Me.Label89.Text = "4 - Grs indesirables"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(0, 130)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(80, 13)
        Me.Label90.TabIndex = 42
        Me.Label90.Text = "3 - Grs sombres"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Location = New System.Drawing.Point(0, 96)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(100, 13)
        Me.Label91.TabIndex = 41
        Me.Label91.Text = "2 - Grs 1/2 sombres"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(0, 57)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(63, 13)
        Me.Label84.TabIndex = 27
        Me.Label84.Text = "1 - Grs noirs"
        '
        'TxtBoxGrainsIndesirables
        '
        Me.TxtBoxGrainsIndesirables.Location = New System.Drawing.Point(115, 159)
        Me.TxtBoxGrainsIndesirables.Name = "TxtBoxGrainsIndesirables"
        Me.TxtBoxGrainsIndesirables.Size = New System.Drawing.Size(52, 20)
        Me.TxtBoxGrainsIndesirables.TabIndex = 8
        Me.TxtBoxGrainsIndesirables.Tag = "Num"
        Me.TxtBoxGrainsIndesirables.Text = "0"
        Me.TxtBoxGrainsIndesirables.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBoxGrainsScolytes
        '
        Me.TxtBoxGrainsScolytes.Location = New System.Drawing.Point(284, 128)
        Me.TxtBoxGrainsScolytes.Name = "TxtBoxGrainsScolytes"
        Me.TxtBoxGrainsScolytes.Size = New System.Drawing.Size(58, 20)
        Me.TxtBoxGrainsScolytes.TabIndex = 11
        Me.TxtBoxGrainsScolytes.Tag = "Num"
        Me.TxtBoxGrainsScolytes.Text = "0"
        Me.TxtBoxGrainsScolytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBoxGrainsSombres
        '
        Me.TxtBoxGrainsSombres.Location = New System.Drawing.Point(116, 125)
        Me.TxtBoxGrainsSombres.Name = "TxtBoxGrainsSombres"
        Me.TxtBoxGrainsSombres.Size = New System.Drawing.Size(52, 20)
        Me.TxtBoxGrainsSombres.TabIndex = 7
        Me.TxtBoxGrainsSombres.Tag = "Num"
        Me.TxtBoxGrainsSombres.Text = "0"
        Me.TxtBoxGrainsSombres.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBoxBrisures
        '
        Me.TxtBoxBrisures.Location = New System.Drawing.Point(284, 159)
        Me.TxtBoxBrisures.Name = "TxtBoxBrisures"
        Me.TxtBoxBrisures.Size = New System.Drawing.Size(58, 20)
        Me.TxtBoxBrisures.TabIndex = 12
        Me.TxtBoxBrisures.Tag = "Num"
        Me.TxtBoxBrisures.Text = "0"
        Me.TxtBoxBrisures.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBoxGrainsNoirs
        '
        Me.TxtBoxGrainsNoirs.Location = New System.Drawing.Point(115, 55)
        Me.TxtBoxGrainsNoirs.Name = "TxtBoxGrainsNoirs"
        Me.TxtBoxGrainsNoirs.Size = New System.Drawing.Size(52, 20)
        Me.TxtBoxGrainsNoirs.TabIndex = 5
        Me.TxtBoxGrainsNoirs.Tag = "Num"
        Me.TxtBoxGrainsNoirs.Text = "0"
        Me.TxtBoxGrainsNoirs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBoxDemiSombres
        '
        Me.TxtBoxDemiSombres.Location = New System.Drawing.Point(117, 91)
        Me.TxtBoxDemiSombres.Name = "TxtBoxDemiSombres"
        Me.TxtBoxDemiSombres.Size = New System.Drawing.Size(52, 20)
        Me.TxtBoxDemiSombres.TabIndex = 6
        Me.TxtBoxDemiSombres.Tag = "Num"
        Me.TxtBoxDemiSombres.Text = "0"
        Me.TxtBoxDemiSombres.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBoxGrainsSpongieux
        '
        Me.TxtBoxGrainsSpongieux.Location = New System.Drawing.Point(284, 55)
        Me.TxtBoxGrainsSpongieux.Name = "TxtBoxGrainsSpongieux"
        Me.TxtBoxGrainsSpongieux.Size = New System.Drawing.Size(58, 20)
        Me.TxtBoxGrainsSpongieux.TabIndex = 9
        Me.TxtBoxGrainsSpongieux.Tag = "Num"
        Me.TxtBoxGrainsSpongieux.Text = "0"
        Me.TxtBoxGrainsSpongieux.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBoxGrainsImmatures
        '
        Me.TxtBoxGrainsImmatures.Location = New System.Drawing.Point(284, 93)
        Me.TxtBoxGrainsImmatures.Name = "TxtBoxGrainsImmatures"
        Me.TxtBoxGrainsImmatures.Size = New System.Drawing.Size(58, 20)
        Me.TxtBoxGrainsImmatures.TabIndex = 10
        Me.TxtBoxGrainsImmatures.Tag = "Num"
        Me.TxtBoxGrainsImmatures.Text = "0"
        Me.TxtBoxGrainsImmatures.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label83.Location = New System.Drawing.Point(75, 14)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(79, 13)
        Me.Label83.TabIndex = 1
        Me.Label83.Text = "Hors normes"
        '
        'TxtBoxTotalHorsNormes
        '
        Me.TxtBoxTotalHorsNormes.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtBoxTotalHorsNormes.Location = New System.Drawing.Point(170, 10)
        Me.TxtBoxTotalHorsNormes.Name = "TxtBoxTotalHorsNormes"
        Me.TxtBoxTotalHorsNormes.ReadOnly = True
        Me.TxtBoxTotalHorsNormes.Size = New System.Drawing.Size(78, 22)
        Me.TxtBoxTotalHorsNormes.TabIndex = 0
        Me.TxtBoxTotalHorsNormes.Tag = "Num"
        Me.TxtBoxTotalHorsNormes.Text = "0"
        Me.TxtBoxTotalHorsNormes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.TxtTauxRefactionME)
        Me.TabPage2.Controls.Add(Me.Label92)
        Me.TabPage2.Controls.Add(Me.txtDechets)
        Me.TabPage2.Controls.Add(Me.txtPeaux)
        Me.TabPage2.Controls.Add(Me.txtCoque)
        Me.TabPage2.Controls.Add(Me.Label93)
        Me.TabPage2.Controls.Add(Me.txtDemiCerise)
        Me.TabPage2.Controls.Add(Me.Label94)
        Me.TabPage2.Controls.Add(Me.txtCerise)
        Me.TabPage2.Controls.Add(Me.Label95)
        Me.TabPage2.Controls.Add(Me.txtParches)
        Me.TabPage2.Controls.Add(Me.Label96)
        Me.TabPage2.Controls.Add(Me.txtMicroBrisures)
        Me.TabPage2.Controls.Add(Me.Label97)
        Me.TabPage2.Controls.Add(Me.txtMatieresEtrangeres)
        Me.TabPage2.Controls.Add(Me.Label98)
        Me.TabPage2.Controls.Add(Me.Label99)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(378, 215)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "DECHETS"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'TxtTauxRefactionME
        '
        Me.TxtTauxRefactionME.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTauxRefactionME.Location = New System.Drawing.Point(274, 186)
        Me.TxtTauxRefactionME.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.TxtTauxRefactionME.Name = "TxtTauxRefactionME"
        Me.TxtTauxRefactionME.Size = New System.Drawing.Size(64, 23)
        Me.TxtTauxRefactionME.TabIndex = 45
        Me.TxtTauxRefactionME.Tag = "Num"
        Me.TxtTauxRefactionME.Text = "0"
        Me.TxtTauxRefactionME.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label92.Location = New System.Drawing.Point(66, 24)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(53, 13)
        Me.Label92.TabIndex = 44
        Me.Label92.Text = "Dechets"
        '
        'txtDechets
        '
        Me.txtDechets.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDechets.Location = New System.Drawing.Point(135, 17)
        Me.txtDechets.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDechets.Name = "txtDechets"
        Me.txtDechets.ReadOnly = True
        Me.txtDechets.Size = New System.Drawing.Size(108, 27)
        Me.txtDechets.TabIndex = 43
        Me.txtDechets.Tag = "Num"
        Me.txtDechets.Text = "0"
        Me.txtDechets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPeaux
        '
        Me.txtPeaux.Location = New System.Drawing.Point(263, 100)
        Me.txtPeaux.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtPeaux.Name = "txtPeaux"
        Me.txtPeaux.Size = New System.Drawing.Size(78, 20)
        Me.txtPeaux.TabIndex = 34
        Me.txtPeaux.Tag = "Num"
        Me.txtPeaux.Text = "0"
        Me.txtPeaux.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCoque
        '
        Me.txtCoque.Location = New System.Drawing.Point(263, 66)
        Me.txtCoque.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCoque.Name = "txtCoque"
        Me.txtCoque.Size = New System.Drawing.Size(78, 20)
        Me.txtCoque.TabIndex = 33
        Me.txtCoque.Tag = "Num"
        Me.txtCoque.Text = "0"
        Me.txtCoque.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(184, 108)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(58, 13)
        Me.Label93.TabIndex = 40
        Me.Label93.Text = "14 - Peaux"
        '
        'txtDemiCerise
        '
        Me.txtDemiCerise.Location = New System.Drawing.Point(104, 156)
        Me.txtDemiCerise.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtDemiCerise.Name = "txtDemiCerise"
        Me.txtDemiCerise.Size = New System.Drawing.Size(74, 20)
        Me.txtDemiCerise.TabIndex = 32
        Me.txtDemiCerise.Tag = "Num"
        Me.txtDemiCerise.Text = "0"
        Me.txtDemiCerise.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(184, 72)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(64, 13)
        Me.Label94.TabIndex = 39
        Me.Label94.Text = "13 - Coques"
        '
        'txtCerise
        '
        Me.txtCerise.Location = New System.Drawing.Point(104, 118)
        Me.txtCerise.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCerise.Name = "txtCerise"
        Me.txtCerise.Size = New System.Drawing.Size(74, 20)
        Me.txtCerise.TabIndex = 31
        Me.txtCerise.Tag = "Num"
        Me.txtCerise.Text = "0"
        Me.txtCerise.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(5, 159)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(84, 13)
        Me.Label95.TabIndex = 41
        Me.Label95.Text = "12 - Demi-Cerise"
        '
        'txtParches
        '
        Me.txtParches.Location = New System.Drawing.Point(104, 92)
        Me.txtParches.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtParches.Name = "txtParches"
        Me.txtParches.Size = New System.Drawing.Size(74, 20)
        Me.txtParches.TabIndex = 30
        Me.txtParches.Tag = "Num"
        Me.txtParches.Text = "0"
        Me.txtParches.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(5, 126)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(57, 13)
        Me.Label96.TabIndex = 37
        Me.Label96.Text = "11 - Cerise"
        '
        'txtMicroBrisures
        '
        Me.txtMicroBrisures.Location = New System.Drawing.Point(104, 64)
        Me.txtMicroBrisures.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMicroBrisures.Name = "txtMicroBrisures"
        Me.txtMicroBrisures.Size = New System.Drawing.Size(74, 20)
        Me.txtMicroBrisures.TabIndex = 29
        Me.txtMicroBrisures.Tag = "Num"
        Me.txtMicroBrisures.Text = "0"
        Me.txtMicroBrisures.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(5, 95)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(67, 13)
        Me.Label97.TabIndex = 36
        Me.Label97.Text = "10 - Parches"
        '
        'txtMatieresEtrangeres
        '
        Me.txtMatieresEtrangeres.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMatieresEtrangeres.Location = New System.Drawing.Point(212, 186)
        Me.txtMatieresEtrangeres.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtMatieresEtrangeres.Name = "txtMatieresEtrangeres"
        Me.txtMatieresEtrangeres.Size = New System.Drawing.Size(56, 23)
        Me.txtMatieresEtrangeres.TabIndex = 35
        Me.txtMatieresEtrangeres.Tag = "Num"
        Me.txtMatieresEtrangeres.Text = "0"
        Me.txtMatieresEtrangeres.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(5, 65)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(87, 13)
        Me.Label98.TabIndex = 38
        Me.Label98.Text = "9 - Micro brisures"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.Location = New System.Drawing.Point(27, 189)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(172, 16)
        Me.Label99.TabIndex = 42
        Me.Label99.Text = "15 - Matieres etrangeres"
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.txtCafeVert)
        Me.TabPage3.Controls.Add(Me.Label100)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(378, 215)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "CAFE VERT"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'txtCafeVert
        '
        Me.txtCafeVert.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCafeVert.Location = New System.Drawing.Point(108, 83)
        Me.txtCafeVert.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtCafeVert.Name = "txtCafeVert"
        Me.txtCafeVert.Size = New System.Drawing.Size(108, 27)
        Me.txtCafeVert.TabIndex = 30
        Me.txtCafeVert.Tag = "Num"
        Me.txtCafeVert.Text = "0"
        Me.txtCafeVert.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label100.Location = New System.Drawing.Point(19, 91)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(65, 13)
        Me.Label100.TabIndex = 0
        Me.Label100.Text = "CAFE VERT"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.ComboGradeCafe)
        Me.TabPage4.Controls.Add(Me.Label59)
        Me.TabPage4.Controls.Add(Me.txtHN)
        Me.TabPage4.Controls.Add(Me.txtTamisBase)
        Me.TabPage4.Controls.Add(Me.txtG4)
        Me.TabPage4.Controls.Add(Me.txtTamis10)
        Me.TabPage4.Controls.Add(Me.Label101)
        Me.TabPage4.Controls.Add(Me.Label102)
        Me.TabPage4.Controls.Add(Me.txtG3)
        Me.TabPage4.Controls.Add(Me.txtTamis12)
        Me.TabPage4.Controls.Add(Me.Label103)
        Me.TabPage4.Controls.Add(Me.Label104)
        Me.TabPage4.Controls.Add(Me.txtG2)
        Me.TabPage4.Controls.Add(Me.txtTamis14)
        Me.TabPage4.Controls.Add(Me.Label105)
        Me.TabPage4.Controls.Add(Me.Label106)
        Me.TabPage4.Controls.Add(Me.txtG1)
        Me.TabPage4.Controls.Add(Me.txtTamis16)
        Me.TabPage4.Controls.Add(Me.Label107)
        Me.TabPage4.Controls.Add(Me.Label108)
        Me.TabPage4.Controls.Add(Me.txtG0)
        Me.TabPage4.Controls.Add(Me.Label109)
        Me.TabPage4.Controls.Add(Me.txtTamis18)
        Me.TabPage4.Controls.Add(Me.Label110)
        Me.TabPage4.Controls.Add(Me.Label111)
        Me.TabPage4.Controls.Add(Me.Label112)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(378, 215)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TAMIS / GRADE"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'ComboGradeCafe
        '
        Me.ComboGradeCafe.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ComboGradeCafe.ForeColor = System.Drawing.Color.Red
        Me.ComboGradeCafe.FormattingEnabled = True
        Me.ComboGradeCafe.Items.AddRange(New Object() {"SG", "G1", "G2", "G3", "G4", "G0"})
        Me.ComboGradeCafe.Location = New System.Drawing.Point(166, 187)
        Me.ComboGradeCafe.Name = "ComboGradeCafe"
        Me.ComboGradeCafe.Size = New System.Drawing.Size(84, 24)
        Me.ComboGradeCafe.TabIndex = 63
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label59.ForeColor = System.Drawing.Color.Red
        Me.Label59.Location = New System.Drawing.Point(81, 191)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(49, 17)
        Me.Label59.TabIndex = 64
        Me.Label59.Text = "Grade"
        '
        'txtHN
        '
        Me.txtHN.Location = New System.Drawing.Point(264, 164)
        Me.txtHN.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtHN.Name = "txtHN"
        Me.txtHN.Size = New System.Drawing.Size(71, 20)
        Me.txtHN.TabIndex = 50
        Me.txtHN.Tag = "Num"
        Me.txtHN.Text = "0"
        Me.txtHN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTamisBase
        '
        Me.txtTamisBase.Location = New System.Drawing.Point(85, 164)
        Me.txtTamisBase.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTamisBase.Name = "txtTamisBase"
        Me.txtTamisBase.Size = New System.Drawing.Size(71, 20)
        Me.txtTamisBase.TabIndex = 44
        Me.txtTamisBase.Tag = "Num"
        Me.txtTamisBase.Text = "0"
        Me.txtTamisBase.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtG4
        '
        Me.txtG4.Location = New System.Drawing.Point(264, 133)
        Me.txtG4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtG4.Name = "txtG4"
        Me.txtG4.Size = New System.Drawing.Size(71, 20)
        Me.txtG4.TabIndex = 49
        Me.txtG4.Tag = "Num"
        Me.txtG4.Text = "0"
        Me.txtG4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTamis10
        '
        Me.txtTamis10.Location = New System.Drawing.Point(85, 133)
        Me.txtTamis10.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTamis10.Name = "txtTamis10"
        Me.txtTamis10.Size = New System.Drawing.Size(71, 20)
        Me.txtTamis10.TabIndex = 43
        Me.txtTamis10.Tag = "Num"
        Me.txtTamis10.Text = "0"
        Me.txtTamis10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(222, 167)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(23, 13)
        Me.Label101.TabIndex = 57
        Me.Label101.Text = "HN"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(6, 167)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(76, 13)
        Me.Label102.TabIndex = 58
        Me.Label102.Text = "Tamis de base"
        '
        'txtG3
        '
        Me.txtG3.Location = New System.Drawing.Point(264, 102)
        Me.txtG3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtG3.Name = "txtG3"
        Me.txtG3.Size = New System.Drawing.Size(71, 20)
        Me.txtG3.TabIndex = 48
        Me.txtG3.Tag = "Num"
        Me.txtG3.Text = "0"
        Me.txtG3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTamis12
        '
        Me.txtTamis12.Location = New System.Drawing.Point(85, 102)
        Me.txtTamis12.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTamis12.Name = "txtTamis12"
        Me.txtTamis12.Size = New System.Drawing.Size(71, 20)
        Me.txtTamis12.TabIndex = 42
        Me.txtTamis12.Tag = "Num"
        Me.txtTamis12.Text = "0"
        Me.txtTamis12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(222, 137)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(21, 13)
        Me.Label103.TabIndex = 61
        Me.Label103.Text = "G4"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(6, 137)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(50, 13)
        Me.Label104.TabIndex = 62
        Me.Label104.Text = "Tamis 10"
        '
        'txtG2
        '
        Me.txtG2.Location = New System.Drawing.Point(264, 71)
        Me.txtG2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtG2.Name = "txtG2"
        Me.txtG2.Size = New System.Drawing.Size(71, 20)
        Me.txtG2.TabIndex = 47
        Me.txtG2.Tag = "Num"
        Me.txtG2.Text = "0"
        Me.txtG2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTamis14
        '
        Me.txtTamis14.Location = New System.Drawing.Point(85, 71)
        Me.txtTamis14.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTamis14.Name = "txtTamis14"
        Me.txtTamis14.Size = New System.Drawing.Size(71, 20)
        Me.txtTamis14.TabIndex = 41
        Me.txtTamis14.Tag = "Num"
        Me.txtTamis14.Text = "0"
        Me.txtTamis14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(222, 109)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(21, 13)
        Me.Label105.TabIndex = 60
        Me.Label105.Text = "G3"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(6, 109)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(50, 13)
        Me.Label106.TabIndex = 59
        Me.Label106.Text = "Tamis 12"
        '
        'txtG1
        '
        Me.txtG1.Location = New System.Drawing.Point(264, 40)
        Me.txtG1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtG1.Name = "txtG1"
        Me.txtG1.Size = New System.Drawing.Size(71, 20)
        Me.txtG1.TabIndex = 46
        Me.txtG1.Tag = "Num"
        Me.txtG1.Text = "0"
        Me.txtG1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTamis16
        '
        Me.txtTamis16.Location = New System.Drawing.Point(85, 40)
        Me.txtTamis16.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTamis16.Name = "txtTamis16"
        Me.txtTamis16.Size = New System.Drawing.Size(71, 20)
        Me.txtTamis16.TabIndex = 40
        Me.txtTamis16.Tag = "Num"
        Me.txtTamis16.Text = "0"
        Me.txtTamis16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(222, 78)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(21, 13)
        Me.Label107.TabIndex = 56
        Me.Label107.Text = "G2"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(6, 78)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(50, 13)
        Me.Label108.TabIndex = 55
        Me.Label108.Text = "Tamis 14"
        '
        'txtG0
        '
        Me.txtG0.Location = New System.Drawing.Point(264, 9)
        Me.txtG0.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtG0.Name = "txtG0"
        Me.txtG0.Size = New System.Drawing.Size(71, 20)
        Me.txtG0.TabIndex = 45
        Me.txtG0.Tag = "Num"
        Me.txtG0.Text = "0"
        Me.txtG0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(222, 43)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(21, 13)
        Me.Label109.TabIndex = 53
        Me.Label109.Text = "G1"
        '
        'txtTamis18
        '
        Me.txtTamis18.Location = New System.Drawing.Point(85, 9)
        Me.txtTamis18.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.txtTamis18.Name = "txtTamis18"
        Me.txtTamis18.Size = New System.Drawing.Size(71, 20)
        Me.txtTamis18.TabIndex = 39
        Me.txtTamis18.Tag = "Num"
        Me.txtTamis18.Text = "0"
        Me.txtTamis18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(222, 15)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(21, 13)
        Me.Label110.TabIndex = 51
        Me.Label110.Text = "G0"
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(6, 43)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(50, 13)
        Me.Label111.TabIndex = 54
        Me.Label111.Text = "Tamis 16"
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(6, 15)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(50, 13)
        Me.Label112.TabIndex = 52
        Me.Label112.Text = "Tamis 18"
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.TxtBoxTauxRefaction)
        Me.Panel14.Controls.Add(Me.TxtBoxHumidite)
        Me.Panel14.Controls.Add(Me.Label79)
        Me.Panel14.Controls.Add(Me.Label78)
        Me.Panel14.Location = New System.Drawing.Point(2, 62)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(419, 30)
        Me.Panel14.TabIndex = 6
        '
        'TxtBoxTauxRefaction
        '
        Me.TxtBoxTauxRefaction.Location = New System.Drawing.Point(290, 3)
        Me.TxtBoxTauxRefaction.Name = "TxtBoxTauxRefaction"
        Me.TxtBoxTauxRefaction.Size = New System.Drawing.Size(100, 20)
        Me.TxtBoxTauxRefaction.TabIndex = 4
        '
        'TxtBoxHumidite
        '
        Me.TxtBoxHumidite.Location = New System.Drawing.Point(92, 6)
        Me.TxtBoxHumidite.Name = "TxtBoxHumidite"
        Me.TxtBoxHumidite.Size = New System.Drawing.Size(74, 20)
        Me.TxtBoxHumidite.TabIndex = 3
        Me.TxtBoxHumidite.Text = "0"
        Me.TxtBoxHumidite.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(173, 9)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(100, 13)
        Me.Label79.TabIndex = 2
        Me.Label79.Text = "TAUX REFACTION"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(4, 9)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(60, 13)
        Me.Label78.TabIndex = 1
        Me.Label78.Text = "HUMIDITE"
        '
        'TabPageEmpo
        '
        Me.TabPageEmpo.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TabPageEmpo.Controls.Add(Me.Panel16)
        Me.TabPageEmpo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TabPageEmpo.Location = New System.Drawing.Point(4, 25)
        Me.TabPageEmpo.Name = "TabPageEmpo"
        Me.TabPageEmpo.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageEmpo.Size = New System.Drawing.Size(410, 356)
        Me.TabPageEmpo.TabIndex = 2
        Me.TabPageEmpo.Text = "EMPOTAGE"
        Me.TabPageEmpo.UseVisualStyleBackColor = True
        Me.TabPageEmpo.AutoScroll = True
        '
        'Panel16
        '
        Me.Panel16.Controls.Add(Me.Label57)
        Me.Panel16.Controls.Add(Me.TextBoxNumLot)
        Me.Panel16.Controls.Add(Me.Panel17)
        Me.Panel16.Controls.Add(Me.Label75)
        Me.Panel16.Controls.Add(Me.Label74)
        Me.Panel16.Controls.Add(Me.Label73)
        Me.Panel16.Controls.Add(Me.TextBoxRecolte)
        Me.Panel16.Controls.Add(Me.TextBoxBooking)
        Me.Panel16.Controls.Add(Me.TextBoxOt)
        Me.Panel16.Controls.Add(Me.Label71)
        Me.Panel16.Controls.Add(Me.Label70)
        Me.Panel16.Controls.Add(Me.Label69)
        Me.Panel16.Controls.Add(Me.Label68)
        Me.Panel16.Controls.Add(Me.Label67)
        Me.Panel16.Controls.Add(Me.Label66)
        Me.Panel16.Controls.Add(Me.Label65)
        Me.Panel16.Controls.Add(Me.TextBoxDossier)
        Me.Panel16.Controls.Add(Me.TextBoxLivraison)
        Me.Panel16.Controls.Add(Me.TextBoxFo)
        Me.Panel16.Controls.Add(Me.TextBoxDestNavire)
        Me.Panel16.Controls.Add(Me.TextBoxNavire)
        Me.Panel16.Controls.Add(Me.TextBoxAconier)
        Me.Panel16.Controls.Add(Me.TextBoxPort)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel16.Location = New System.Drawing.Point(3, 3)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(400, 400)
        Me.Panel16.TabIndex = 0
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(11, 165)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(95, 13)
        Me.Label57.TabIndex = 50
        Me.Label57.Text = "NUMERO DE LOT"
        '
        'TextBoxNumLot
        '
        Me.TextBoxNumLot.Location = New System.Drawing.Point(205, 163)
        Me.TextBoxNumLot.Name = "TextBoxNumLot"
        Me.TextBoxNumLot.Size = New System.Drawing.Size(196, 21)
        Me.TextBoxNumLot.TabIndex = 41
        '
        'Panel17
        '
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.TextBoxPlombB)
        Me.Panel17.Controls.Add(Me.Label119)
        Me.Panel17.Controls.Add(Me.TextBoxTareContB)
        Me.Panel17.Controls.Add(Me.Label120)
        Me.Panel17.Controls.Add(Me.Label121)
        Me.Panel17.Controls.Add(Me.TextBoxContB)
        Me.Panel17.Controls.Add(Me.Label118)
        Me.Panel17.Controls.Add(Me.Label117)
        Me.Panel17.Controls.Add(Me.TextBoxTareContA)
        Me.Panel17.Controls.Add(Me.Label116)
        Me.Panel17.Controls.Add(Me.Label115)
        Me.Panel17.Controls.Add(Me.TextBoxContA)
        Me.Panel17.Controls.Add(Me.Label44)
        Me.Panel17.Controls.Add(Me.TextBoxPlombA)
        Me.Panel17.Location = New System.Drawing.Point(5, 190)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(410, 147)
        Me.Panel17.TabIndex = 49
        '
        'TextBoxPlombB
        '
        Me.TextBoxPlombB.Location = New System.Drawing.Point(306, 113)
        Me.TextBoxPlombB.Name = "TextBoxPlombB"
        Me.TextBoxPlombB.Size = New System.Drawing.Size(88, 21)
        Me.TextBoxPlombB.TabIndex = 16
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(258, 115)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(42, 13)
        Me.Label119.TabIndex = 34
        Me.Label119.Text = "Plomb"
        '
        'TextBoxTareContB
        '
        Me.TextBoxTareContB.Location = New System.Drawing.Point(169, 112)
        Me.TextBoxTareContB.Name = "TextBoxTareContB"
        Me.TextBoxTareContB.Size = New System.Drawing.Size(56, 21)
        Me.TextBoxTareContB.TabIndex = 15
        Me.TextBoxTareContB.Text = "0"
        Me.TextBoxTareContB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(135, 116)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(33, 13)
        Me.Label120.TabIndex = 32
        Me.Label120.Text = "Tare"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(3, 113)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(20, 13)
        Me.Label121.TabIndex = 30
        Me.Label121.Text = "N°"
        '
        'TextBoxContB
        '
        Me.TextBoxContB.Location = New System.Drawing.Point(29, 110)
        Me.TextBoxContB.Name = "TextBoxContB"
        Me.TextBoxContB.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxContB.TabIndex = 14
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(5, 80)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(85, 13)
        Me.Label118.TabIndex = 29
        Me.Label118.Text = "CONTENEUR_B"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(255, 41)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(42, 13)
        Me.Label117.TabIndex = 27
        Me.Label117.Text = "Plomb"
        '
        'TextBoxTareContA
        '
        Me.TextBoxTareContA.Location = New System.Drawing.Point(169, 38)
        Me.TextBoxTareContA.Name = "TextBoxTareContA"
        Me.TextBoxTareContA.Size = New System.Drawing.Size(56, 21)
        Me.TextBoxTareContA.TabIndex = 12
        Me.TextBoxTareContA.Text = "0"
        Me.TextBoxTareContA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(135, 42)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(33, 13)
        Me.Label116.TabIndex = 25
        Me.Label116.Text = "Tare"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(3, 39)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(20, 13)
        Me.Label115.TabIndex = 23
        Me.Label115.Text = "N°"
        '
        'TextBoxContA
        '
        Me.TextBoxContA.Location = New System.Drawing.Point(29, 36)
        Me.TextBoxContA.Name = "TextBoxContA"
        Me.TextBoxContA.Size = New System.Drawing.Size(100, 21)
        Me.TextBoxContA.TabIndex = 11
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(5, 12)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(86, 13)
        Me.Label44.TabIndex = 22
        Me.Label44.Text = "CONTENEUR_A"
        '
        'TextBoxPlombA
        '
        Me.TextBoxPlombA.Location = New System.Drawing.Point(306, 39)
        Me.TextBoxPlombA.Name = "TextBoxPlombA"
        Me.TextBoxPlombA.Size = New System.Drawing.Size(86, 21)
        Me.TextBoxPlombA.TabIndex = 13
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(8, 132)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(65, 13)
        Me.Label75.TabIndex = 48
        Me.Label75.Text = "ANNEE REC"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(213, 132)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(73, 13)
        Me.Label74.TabIndex = 47
        Me.Label74.Text = "N° BOOKING"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(212, 100)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(38, 13)
        Me.Label73.TabIndex = 46
        Me.Label73.Text = "N° OT"
        '
        'TextBoxRecolte
        '
        Me.TextBoxRecolte.Location = New System.Drawing.Point(111, 126)
        Me.TextBoxRecolte.Name = "TextBoxRecolte"
        Me.TextBoxRecolte.Size = New System.Drawing.Size(94, 21)
        Me.TextBoxRecolte.TabIndex = 32
        '
        'TextBoxBooking
        '
        Me.TextBoxBooking.Location = New System.Drawing.Point(307, 127)
        Me.TextBoxBooking.Name = "TextBoxBooking"
        Me.TextBoxBooking.Size = New System.Drawing.Size(95, 21)
        Me.TextBoxBooking.TabIndex = 39
        '
        'TextBoxOt
        '
        Me.TextBoxOt.Location = New System.Drawing.Point(306, 97)
        Me.TextBoxOt.Name = "TextBoxOt"
        Me.TextBoxOt.Size = New System.Drawing.Size(95, 21)
        Me.TextBoxOt.TabIndex = 36
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(213, 73)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(72, 13)
        Me.Label71.TabIndex = 45
        Me.Label71.Text = "N° DOSSIER"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(213, 43)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(84, 13)
        Me.Label70.TabIndex = 44
        Me.Label70.Text = "N° LIVRAISON"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(213, 17)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(37, 13)
        Me.Label69.TabIndex = 43
        Me.Label69.Text = "N° FO"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(10, 100)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(82, 13)
        Me.Label68.TabIndex = 42
        Me.Label68.Text = "DESTINATION"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(10, 72)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(48, 13)
        Me.Label67.TabIndex = 40
        Me.Label67.Text = "NAVIRE"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(10, 40)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(56, 13)
        Me.Label66.TabIndex = 38
        Me.Label66.Text = "ACONIER"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(10, 16)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(37, 13)
        Me.Label65.TabIndex = 37
        Me.Label65.Text = "PORT"
        '
        'TextBoxDossier
        '
        Me.TextBoxDossier.Location = New System.Drawing.Point(307, 69)
        Me.TextBoxDossier.Name = "TextBoxDossier"
        Me.TextBoxDossier.Size = New System.Drawing.Size(95, 21)
        Me.TextBoxDossier.TabIndex = 35
        '
        'TextBoxLivraison
        '
        Me.TextBoxLivraison.Location = New System.Drawing.Point(307, 42)
        Me.TextBoxLivraison.Name = "TextBoxLivraison"
        Me.TextBoxLivraison.Size = New System.Drawing.Size(95, 21)
        Me.TextBoxLivraison.TabIndex = 34
        '
        'TextBoxFo
        '
        Me.TextBoxFo.Location = New System.Drawing.Point(306, 13)
        Me.TextBoxFo.Name = "TextBoxFo"
        Me.TextBoxFo.Size = New System.Drawing.Size(96, 21)
        Me.TextBoxFo.TabIndex = 33
        '
        'TextBoxDestNavire
        '
        Me.TextBoxDestNavire.Location = New System.Drawing.Point(111, 97)
        Me.TextBoxDestNavire.Name = "TextBoxDestNavire"
        Me.TextBoxDestNavire.Size = New System.Drawing.Size(94, 21)
        Me.TextBoxDestNavire.TabIndex = 31
        '
        'TextBoxNavire
        '
        Me.TextBoxNavire.Location = New System.Drawing.Point(111, 66)
        Me.TextBoxNavire.Name = "TextBoxNavire"
        Me.TextBoxNavire.Size = New System.Drawing.Size(94, 21)
        Me.TextBoxNavire.TabIndex = 30
        '
        'TextBoxAconier
        '
        Me.TextBoxAconier.Location = New System.Drawing.Point(111, 37)
        Me.TextBoxAconier.Name = "TextBoxAconier"
        Me.TextBoxAconier.Size = New System.Drawing.Size(94, 21)
        Me.TextBoxAconier.TabIndex = 29
        '
        'TextBoxPort
        '
        Me.TextBoxPort.Location = New System.Drawing.Point(111, 10)
        Me.TextBoxPort.Name = "TextBoxPort"
        Me.TextBoxPort.Size = New System.Drawing.Size(94, 21)
        Me.TextBoxPort.TabIndex = 28
        '
        'TabPageAucun
        '
        Me.TabPageAucun.Location = New System.Drawing.Point(4, 25)
        Me.TabPageAucun.Name = "TabPageAucun"
        Me.TabPageAucun.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageAucun.Size = New System.Drawing.Size(410, 356)
        Me.TabPageAucun.TabIndex = 3
        Me.TabPageAucun.Text = "?"
        Me.TabPageAucun.UseVisualStyleBackColor = True
        '
        'Panel8
        '
        Me.Panel8.AutoSize = True
        Me.Panel8.BackColor = System.Drawing.Color.DarkSeaGreen
        Me.Panel8.BackgroundImage = My.Resources.Resources.Bg_Office12
        Me.Panel8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Button5)
        Me.Panel8.Controls.Add(Me.Button4)
        Me.Panel8.Controls.Add(Me.Button2)
        Me.Panel8.Controls.Add(Me.ComboCodeProduit)
        Me.Panel8.Controls.Add(Me.Label76)
        Me.Panel8.Controls.Add(Me.ComboPem)
        Me.Panel8.Controls.Add(Me.ComboCodeExp)
        Me.Panel8.Controls.Add(Me.Label31)
        Me.Panel8.Controls.Add(Me.ComboEmball)
        Me.Panel8.Controls.Add(Me.ComboExportateur)
        Me.Panel8.Controls.Add(Me.ComboCodeCli)
        Me.Panel8.Controls.Add(Me.ComboCodeF)
        Me.Panel8.Controls.Add(Me.Label18)
        Me.Panel8.Controls.Add(Me.ComboMvt)
        Me.Panel8.Controls.Add(Me.Label8)
        Me.Panel8.Controls.Add(Me.Label7)
        Me.Panel8.Controls.Add(Me.Label6)
        Me.Panel8.Controls.Add(Me.ComboProduit)
        Me.Panel8.Controls.Add(Me.ComboFournisseur)
        Me.Panel8.Controls.Add(Me.ComboClient)
        Me.Panel8.Location = New System.Drawing.Point(595, 9)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(444, 169)
        Me.Panel8.TabIndex = 67
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(398, 140)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(36, 23)
        Me.Button5.TabIndex = 114
        Me.Button5.Text = ">>"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(398, 31)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(36, 23)
        Me.Button4.TabIndex = 113
        Me.Button4.Text = ">>"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(397, 59)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(36, 23)
        Me.Button2.TabIndex = 112
        Me.Button2.Text = ">>"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboCodeProduit
        '
        Me.ComboCodeProduit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboCodeProduit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboCodeProduit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCodeProduit.FormattingEnabled = True
        Me.ComboCodeProduit.Location = New System.Drawing.Point(110, 85)
        Me.ComboCodeProduit.Name = "ComboCodeProduit"
        Me.ComboCodeProduit.Size = New System.Drawing.Size(80, 21)
        Me.ComboCodeProduit.TabIndex = 111
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label76.Location = New System.Drawing.Point(3, 119)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(80, 13)
        Me.Label76.TabIndex = 110
        Me.Label76.Text = "EMBALLAGE"
        '
        'ComboPem
        '
        Me.ComboPem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPem.FormattingEnabled = True
        Me.ComboPem.Location = New System.Drawing.Point(286, 112)
        Me.ComboPem.Name = "ComboPem"
        Me.ComboPem.Size = New System.Drawing.Size(55, 21)
        Me.ComboPem.TabIndex = 109
        '
        'ComboCodeExp
        '
        Me.ComboCodeExp.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboCodeExp.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboCodeExp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCodeExp.FormattingEnabled = True
        Me.ComboCodeExp.Location = New System.Drawing.Point(110, 141)
        Me.ComboCodeExp.Name = "ComboCodeExp"
        Me.ComboCodeExp.Size = New System.Drawing.Size(80, 21)
        Me.ComboCodeExp.TabIndex = 105
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(3, 147)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(99, 13)
        Me.Label31.TabIndex = 104
        Me.Label31.Text = "EXPORTATEUR"
        '
        'ComboEmball
        '
        Me.ComboEmball.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboEmball.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboEmball.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboEmball.FormattingEnabled = True
        Me.ComboEmball.Location = New System.Drawing.Point(110, 112)
        Me.ComboEmball.Name = "ComboEmball"
        Me.ComboEmball.Size = New System.Drawing.Size(166, 21)
        Me.ComboEmball.TabIndex = 108
        '
        'ComboExportateur
        '
        Me.ComboExportateur.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboExportateur.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboExportateur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboExportateur.FormattingEnabled = True
        Me.ComboExportateur.Location = New System.Drawing.Point(191, 141)
        Me.ComboExportateur.Name = "ComboExportateur"
        Me.ComboExportateur.Size = New System.Drawing.Size(197, 21)
        Me.ComboExportateur.TabIndex = 103
        '
        'ComboCodeCli
        '
        Me.ComboCodeCli.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboCodeCli.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboCodeCli.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCodeCli.FormattingEnabled = True
        Me.ComboCodeCli.Location = New System.Drawing.Point(109, 31)
        Me.ComboCodeCli.Name = "ComboCodeCli"
        Me.ComboCodeCli.Size = New System.Drawing.Size(81, 21)
        Me.ComboCodeCli.TabIndex = 102
        Me.ComboCodeCli.Tag = ""
        '
        'ComboCodeF
        '
        Me.ComboCodeF.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboCodeF.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboCodeF.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboCodeF.FormattingEnabled = True
        Me.ComboCodeF.Location = New System.Drawing.Point(110, 58)
        Me.ComboCodeF.Name = "ComboCodeF"
        Me.ComboCodeF.Size = New System.Drawing.Size(80, 21)
        Me.ComboCodeF.TabIndex = 101
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(3, 10)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(86, 13)
        Me.Label18.TabIndex = 100
        Me.Label18.Text = "MOUVEMENT"
        '
        'ComboMvt
        '
        Me.ComboMvt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboMvt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboMvt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboMvt.FormattingEnabled = True
        Me.ComboMvt.Items.AddRange(New Object() {"RECEPTION", "EXPEDITION", "TRANSFERT"})
        Me.ComboMvt.Location = New System.Drawing.Point(109, 5)
        Me.ComboMvt.Name = "ComboMvt"
        Me.ComboMvt.Size = New System.Drawing.Size(196, 21)
        Me.ComboMvt.TabIndex = 99
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(3, 91)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 13)
        Me.Label8.TabIndex = 94
        Me.Label8.Text = "PRODUIT"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 13)
        Me.Label7.TabIndex = 93
        Me.Label7.Text = "FOURNISSEUR"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(3, 37)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(51, 13)
        Me.Label6.TabIndex = 92
        Me.Label6.Text = "CLIENT"
        '
        'ComboProduit
        '
        Me.ComboProduit.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboProduit.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboProduit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboProduit.FormattingEnabled = True
        Me.ComboProduit.Location = New System.Drawing.Point(193, 85)
        Me.ComboProduit.Name = "ComboProduit"
        Me.ComboProduit.Size = New System.Drawing.Size(148, 21)
        Me.ComboProduit.TabIndex = 91
        '
        'ComboFournisseur
        '
        Me.ComboFournisseur.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboFournisseur.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboFournisseur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboFournisseur.FormattingEnabled = True
        Me.ComboFournisseur.Location = New System.Drawing.Point(193, 58)
        Me.ComboFournisseur.Name = "ComboFournisseur"
        Me.ComboFournisseur.Size = New System.Drawing.Size(195, 21)
        Me.ComboFournisseur.TabIndex = 90
        '
        'ComboClient
        '
        Me.ComboClient.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboClient.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboClient.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboClient.FormattingEnabled = True
        Me.ComboClient.Location = New System.Drawing.Point(192, 31)
        Me.ComboClient.Name = "ComboClient"
        Me.ComboClient.Size = New System.Drawing.Size(196, 21)
        Me.ComboClient.TabIndex = 89
        Me.ComboClient.Tag = "-"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.Location = New System.Drawing.Point(638, 592)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(67, 13)
        Me.Label114.TabIndex = 45
        Me.Label114.Text = "Conformite"
        '
        'ComboConformite
        '
        Me.ComboConformite.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboConformite.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboConformite.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboConformite.FormattingEnabled = True
        Me.ComboConformite.Items.AddRange(New Object() {"Conforme", "Conforme+Refaction", "Non Conforme"})
        Me.ComboConformite.Location = New System.Drawing.Point(721, 589)
        Me.ComboConformite.Name = "ComboConformite"
        Me.ComboConformite.Size = New System.Drawing.Size(185, 21)
        Me.ComboConformite.TabIndex = 45
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(409, 592)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(75, 13)
        Me.Label48.TabIndex = 45
        Me.Label48.Text = "Acceptation"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.TextBoxRefacTotal)
        Me.Panel7.Controls.Add(Me.Label56)
        Me.Panel7.Controls.Add(Me.Label55)
        Me.Panel7.Controls.Add(Me.TextBoxPoidsNetAccepte)
        Me.Panel7.Controls.Add(Me.Label61)
        Me.Panel7.Controls.Add(Me.TextBoxDateP2)
        Me.Panel7.Controls.Add(Me.Label27)
        Me.Panel7.Controls.Add(Me.Label52)
        Me.Panel7.Controls.Add(Me.TextBoxRefactionHum)
        Me.Panel7.Controls.Add(Me.Label21)
        Me.Panel7.Controls.Add(Me.TextBoxPeseur2)
        Me.Panel7.Controls.Add(Me.Label22)
        Me.Panel7.Controls.Add(Me.Label30)
        Me.Panel7.Controls.Add(Me.Label60)
        Me.Panel7.Controls.Add(Me.Label23)
        Me.Panel7.Controls.Add(Me.TextBoxPeseur)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Controls.Add(Me.TextBoxDateP1)
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.Label26)
        Me.Panel7.Controls.Add(Me.Label29)
        Me.Panel7.Controls.Add(Me.TextBoxPoids1)
        Me.Panel7.Controls.Add(Me.TextBoxRefactionQlte)
        Me.Panel7.Controls.Add(Me.TextBoxPoidsNet)
        Me.Panel7.Controls.Add(Me.TextBoxPoidsDecl)
        Me.Panel7.Controls.Add(Me.TextBoxTarePal)
        Me.Panel7.Controls.Add(Me.TextBoxPoidsBrut)
        Me.Panel7.Controls.Add(Me.TextBoxPoids2)
        Me.Panel7.Controls.Add(Me.Label19)
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.Label11)
        Me.Panel7.Controls.Add(Me.Label10)
        Me.Panel7.Controls.Add(Me.TextBoxSacAcceptes)
        Me.Panel7.Controls.Add(Me.TextBoxSacRejetes)
        Me.Panel7.Controls.Add(Me.TextBoxTareEmb)
        Me.Panel7.Controls.Add(Me.TextBoxDiffSac)
        Me.Panel7.Controls.Add(Me.TextBoxSacDecharges)
        Me.Panel7.Controls.Add(Me.TextBoxSacDeclares)
        Me.Panel7.Controls.Add(Me.ShapeContainer1)
        Me.Panel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Panel7.Location = New System.Drawing.Point(0, 186)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(583, 397)
        Me.Panel7.TabIndex = 62
        '
        'TextBoxRefacTotal
        '
        Me.TextBoxRefacTotal.Location = New System.Drawing.Point(262, 278)
        Me.TextBoxRefacTotal.Name = "TextBoxRefacTotal"
        Me.TextBoxRefacTotal.Size = New System.Drawing.Size(85, 21)
        Me.TextBoxRefacTotal.TabIndex = 94
        Me.TextBoxRefacTotal.Text = "0"
        Me.TextBoxRefacTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(329, 74)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(78, 13)
        Me.Label56.TabIndex = 92
        Me.Label56.Text = "Date Pesee2"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(11, -2)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(267, 26)
        Me.Label55.TabIndex = 90
        Me.Label55.Text = "POIDS ET SACHERIES"
        '
        'TextBoxPoidsNetAccepte
        '
        Me.TextBoxPoidsNetAccepte.BackColor = System.Drawing.SystemColors.Window
        Me.TextBoxPoidsNetAccepte.Font = New System.Drawing.Font("Times New Roman", 35.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPoidsNetAccepte.ForeColor = System.Drawing.Color.Red
        Me.TextBoxPoidsNetAccepte.Location = New System.Drawing.Point(363, 314)
        Me.TextBoxPoidsNetAccepte.Name = "TextBoxPoidsNetAccepte"
        Me.TextBoxPoidsNetAccepte.ReadOnly = True
        Me.TextBoxPoidsNetAccepte.Size = New System.Drawing.Size(207, 61)
        Me.TextBoxPoidsNetAccepte.TabIndex = 64
        Me.TextBoxPoidsNetAccepte.Text = "0"
        Me.TextBoxPoidsNetAccepte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.Label61.Location = New System.Drawing.Point(21, 343)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(204, 29)
        Me.Label61.TabIndex = 65
        Me.Label61.Text = "Poids Net Accepté"
        '
        'TextBoxDateP2
        '
        Me.TextBoxDateP2.Location = New System.Drawing.Point(426, 74)
        Me.TextBoxDateP2.Name = "TextBoxDateP2"
        Me.TextBoxDateP2.ReadOnly = True
        Me.TextBoxDateP2.Size = New System.Drawing.Size(144, 21)
        Me.TextBoxDateP2.TabIndex = 85
        Me.TextBoxDateP2.Tag = ""
        Me.TextBoxDateP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(18, 284)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(115, 13)
        Me.Label27.TabIndex = 27
        Me.Label27.Text = "Refaction Humidite"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(328, 101)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(75, 20)
        Me.Label52.TabIndex = 87
        Me.Label52.Text = "Peseur2"
        '
        'TextBoxRefactionHum
        '
        Me.TextBoxRefactionHum.Location = New System.Drawing.Point(161, 286)
        Me.TextBoxRefactionHum.Name = "TextBoxRefactionHum"
        Me.TextBoxRefactionHum.Size = New System.Drawing.Size(85, 21)
        Me.TextBoxRefactionHum.TabIndex = 26
        Me.TextBoxRefactionHum.Text = "0"
        Me.TextBoxRefactionHum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(18, 257)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 13)
        Me.Label21.TabIndex = 25
        Me.Label21.Text = "Refaction Qualite"
        '
        'TextBoxPeseur2
        '
        Me.TextBoxPeseur2.Enabled = False
        Me.TextBoxPeseur2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPeseur2.Location = New System.Drawing.Point(426, 104)
        Me.TextBoxPeseur2.Name = "TextBoxPeseur2"
        Me.TextBoxPeseur2.ReadOnly = True
        Me.TextBoxPeseur2.Size = New System.Drawing.Size(144, 20)
        Me.TextBoxPeseur2.TabIndex = 79
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(18, 235)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(59, 13)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "Poids Net"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(12, 102)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 20)
        Me.Label30.TabIndex = 80
        Me.Label30.Text = "Peseur1"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(11, 79)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(78, 13)
        Me.Label60.TabIndex = 84
        Me.Label60.Text = "Date Pesee1"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(18, 208)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(83, 13)
        Me.Label23.TabIndex = 23
        Me.Label23.Text = "Poids Declare"
        '
        'TextBoxPeseur
        '
        Me.TextBoxPeseur.Location = New System.Drawing.Point(107, 101)
        Me.TextBoxPeseur.Name = "TextBoxPeseur"
        Me.TextBoxPeseur.ReadOnly = True
        Me.TextBoxPeseur.Size = New System.Drawing.Size(139, 21)
        Me.TextBoxPeseur.TabIndex = 17
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(18, 179)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(77, 13)
        Me.Label24.TabIndex = 22
        Me.Label24.Text = "Tare Palette"
        '
        'TextBoxDateP1
        '
        Me.TextBoxDateP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxDateP1.Location = New System.Drawing.Point(107, 74)
        Me.TextBoxDateP1.Name = "TextBoxDateP1"
        Me.TextBoxDateP1.ReadOnly = True
        Me.TextBoxDateP1.Size = New System.Drawing.Size(139, 20)
        Me.TextBoxDateP1.TabIndex = 83
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(18, 152)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 13)
        Me.Label25.TabIndex = 21
        Me.Label25.Text = "Poids Brut"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label26.Location = New System.Drawing.Point(329, 44)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(76, 19)
        Me.Label26.TabIndex = 20
        Me.Label26.Text = "POIDS 2"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label29.Location = New System.Drawing.Point(15, 40)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(76, 19)
        Me.Label29.TabIndex = 80
        Me.Label29.Text = "POIDS 1"
        '
        'TextBoxPoids1
        '
        Me.TextBoxPoids1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBoxPoids1.Location = New System.Drawing.Point(161, 37)
        Me.TextBoxPoids1.Name = "TextBoxPoids1"
        Me.TextBoxPoids1.ReadOnly = True
        Me.TextBoxPoids1.Size = New System.Drawing.Size(85, 27)
        Me.TextBoxPoids1.TabIndex = 79
        Me.TextBoxPoids1.Text = "0"
        Me.TextBoxPoids1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxRefactionQlte
        '
        Me.TextBoxRefactionQlte.Location = New System.Drawing.Point(161, 259)
        Me.TextBoxRefactionQlte.Name = "TextBoxRefactionQlte"
        Me.TextBoxRefactionQlte.Size = New System.Drawing.Size(85, 21)
        Me.TextBoxRefactionQlte.TabIndex = 19
        Me.TextBoxRefactionQlte.Text = "0"
        Me.TextBoxRefactionQlte.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoidsNet
        '
        Me.TextBoxPoidsNet.Location = New System.Drawing.Point(161, 232)
        Me.TextBoxPoidsNet.Name = "TextBoxPoidsNet"
        Me.TextBoxPoidsNet.Size = New System.Drawing.Size(85, 21)
        Me.TextBoxPoidsNet.TabIndex = 18
        Me.TextBoxPoidsNet.Text = "0"
        Me.TextBoxPoidsNet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoidsDecl
        '
        Me.TextBoxPoidsDecl.Location = New System.Drawing.Point(161, 205)
        Me.TextBoxPoidsDecl.Name = "TextBoxPoidsDecl"
        Me.TextBoxPoidsDecl.Size = New System.Drawing.Size(85, 21)
        Me.TextBoxPoidsDecl.TabIndex = 17
        Me.TextBoxPoidsDecl.Text = "0"
        Me.TextBoxPoidsDecl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxTarePal
        '
        Me.TextBoxTarePal.Location = New System.Drawing.Point(161, 178)
        Me.TextBoxTarePal.Name = "TextBoxTarePal"
        Me.TextBoxTarePal.Size = New System.Drawing.Size(85, 21)
        Me.TextBoxTarePal.TabIndex = 16
        Me.TextBoxTarePal.Text = "0"
        Me.TextBoxTarePal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoidsBrut
        '
        Me.TextBoxPoidsBrut.Location = New System.Drawing.Point(161, 151)
        Me.TextBoxPoidsBrut.Name = "TextBoxPoidsBrut"
        Me.TextBoxPoidsBrut.ReadOnly = True
        Me.TextBoxPoidsBrut.Size = New System.Drawing.Size(85, 21)
        Me.TextBoxPoidsBrut.TabIndex = 15
        Me.TextBoxPoidsBrut.Text = "0"
        Me.TextBoxPoidsBrut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxPoids2
        '
        Me.TextBoxPoids2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TextBoxPoids2.Location = New System.Drawing.Point(488, 37)
        Me.TextBoxPoids2.Name = "TextBoxPoids2"
        Me.TextBoxPoids2.ReadOnly = True
        Me.TextBoxPoids2.Size = New System.Drawing.Size(82, 27)
        Me.TextBoxPoids2.TabIndex = 14
        Me.TextBoxPoids2.Text = "0"
        Me.TextBoxPoids2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(361, 282)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(117, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "Nbre Sacs Acceptes"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(361, 260)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(105, 13)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "Nbre sacs rejetes"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(361, 233)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 9
        Me.Label13.Text = "Poids Sacs"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(361, 204)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(117, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Differences de Sacs"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(361, 177)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 13)
        Me.Label11.TabIndex = 7
        Me.Label11.Text = "Nbre Sacs Effectifs"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(361, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(114, 13)
        Me.Label10.TabIndex = 6
        Me.Label10.Text = "Nbre Sacs Declares"
        '
        'TextBoxSacAcceptes
        '
        Me.TextBoxSacAcceptes.Enabled = False
        Me.TextBoxSacAcceptes.Location = New System.Drawing.Point(489, 281)
        Me.TextBoxSacAcceptes.Name = "TextBoxSacAcceptes"
        Me.TextBoxSacAcceptes.Size = New System.Drawing.Size(82, 21)
        Me.TextBoxSacAcceptes.TabIndex = 5
        Me.TextBoxSacAcceptes.Text = "0"
        Me.TextBoxSacAcceptes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxSacRejetes
        '
        Me.TextBoxSacRejetes.Location = New System.Drawing.Point(489, 254)
        Me.TextBoxSacRejetes.Name = "TextBoxSacRejetes"
        Me.TextBoxSacRejetes.Size = New System.Drawing.Size(82, 21)
        Me.TextBoxSacRejetes.TabIndex = 4
        Me.TextBoxSacRejetes.Text = "0"
        Me.TextBoxSacRejetes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxTareEmb
        '
        Me.TextBoxTareEmb.Enabled = False
        Me.TextBoxTareEmb.Location = New System.Drawing.Point(489, 227)
        Me.TextBoxTareEmb.Name = "TextBoxTareEmb"
        Me.TextBoxTareEmb.Size = New System.Drawing.Size(82, 21)
        Me.TextBoxTareEmb.TabIndex = 3
        Me.TextBoxTareEmb.Text = "0"
        Me.TextBoxTareEmb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxDiffSac
        '
        Me.TextBoxDiffSac.Enabled = False
        Me.TextBoxDiffSac.Location = New System.Drawing.Point(489, 200)
        Me.TextBoxDiffSac.Name = "TextBoxDiffSac"
        Me.TextBoxDiffSac.Size = New System.Drawing.Size(82, 21)
        Me.TextBoxDiffSac.TabIndex = 2
        Me.TextBoxDiffSac.Text = "0"
        Me.TextBoxDiffSac.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxSacDecharges
        '
        Me.TextBoxSacDecharges.Location = New System.Drawing.Point(489, 173)
        Me.TextBoxSacDecharges.Name = "TextBoxSacDecharges"
        Me.TextBoxSacDecharges.Size = New System.Drawing.Size(82, 21)
        Me.TextBoxSacDecharges.TabIndex = 1
        Me.TextBoxSacDecharges.Text = "0"
        Me.TextBoxSacDecharges.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBoxSacDeclares
        '
        Me.TextBoxSacDeclares.Location = New System.Drawing.Point(489, 146)
        Me.TextBoxSacDeclares.Name = "TextBoxSacDeclares"
        Me.TextBoxSacDeclares.Size = New System.Drawing.Size(82, 21)
        Me.TextBoxSacDeclares.TabIndex = 0
        Me.TextBoxSacDeclares.Text = "0"
        Me.TextBoxSacDeclares.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(579, 393)
        Me.ShapeContainer1.TabIndex = 93
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 19
        Me.LineShape1.X2 = 552
        Me.LineShape1.Y1 = 138
        Me.LineShape1.Y2 = 138
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Label54)
        Me.Panel6.Controls.Add(Me.Label77)
        Me.Panel6.Controls.Add(Me.ComboRemorque)
        Me.Panel6.Controls.Add(Me.Label9)
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Label32)
        Me.Panel6.Controls.Add(Me.ComboTransporteur)
        Me.Panel6.Controls.Add(Me.TextBoxCnssement)
        Me.Panel6.Controls.Add(Me.Label17)
        Me.Panel6.Controls.Add(Me.Label4)
        Me.Panel6.Controls.Add(Me.TextBoxPiece)
        Me.Panel6.Controls.Add(Me.Label16)
        Me.Panel6.Controls.Add(Me.Label2)
        Me.Panel6.Controls.Add(Me.ComboChauffeur)
        Me.Panel6.Controls.Add(Me.ComboDestination)
        Me.Panel6.Controls.Add(Me.ComboProvenance)
        Me.Panel6.Controls.Add(Me.ComboVehicule)
        Me.Panel6.Location = New System.Drawing.Point(2, 7)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(581, 170)
        Me.Panel6.TabIndex = 60
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(3, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(155, 26)
        Me.Label54.TabIndex = 89
        Me.Label54.Text = "TRANSPORT"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label77.Location = New System.Drawing.Point(305, 36)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(90, 17)
        Me.Label77.TabIndex = 87
        Me.Label77.Text = "REMORQUE"
        '
        'ComboRemorque
        '
        Me.ComboRemorque.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboRemorque.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboRemorque.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRemorque.FormattingEnabled = True
        Me.ComboRemorque.Location = New System.Drawing.Point(459, 37)
        Me.ComboRemorque.Name = "ComboRemorque"
        Me.ComboRemorque.Size = New System.Drawing.Size(109, 24)
        Me.ComboRemorque.TabIndex = 86
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(-1, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 13)
        Me.Label9.TabIndex = 66
        Me.Label9.Text = "CHAUFFEUR"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(303, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 13)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "DESTINATION"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(303, 74)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(109, 13)
        Me.Label32.TabIndex = 107
        Me.Label32.Text = "TRANSPORTEUR"
        '
        'ComboTransporteur
        '
        Me.ComboTransporteur.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboTransporteur.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboTransporteur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTransporteur.FormattingEnabled = True
        Me.ComboTransporteur.Location = New System.Drawing.Point(427, 69)
        Me.ComboTransporteur.Name = "ComboTransporteur"
        Me.ComboTransporteur.Size = New System.Drawing.Size(141, 21)
        Me.ComboTransporteur.TabIndex = 106
        '
        'TextBoxCnssement
        '
        Me.TextBoxCnssement.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCnssement.Location = New System.Drawing.Point(125, 133)
        Me.TextBoxCnssement.Name = "TextBoxCnssement"
        Me.TextBoxCnssement.Size = New System.Drawing.Size(169, 20)
        Me.TextBoxCnssement.TabIndex = 95
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(303, 141)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(71, 13)
        Me.Label17.TabIndex = 98
        Me.Label17.Text = "REF PIECE"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(1, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "PROVENANCE"
        '
        'TextBoxPiece
        '
        Me.TextBoxPiece.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxPiece.Location = New System.Drawing.Point(424, 138)
        Me.TextBoxPiece.Name = "TextBoxPiece"
        Me.TextBoxPiece.Size = New System.Drawing.Size(144, 20)
        Me.TextBoxPiece.TabIndex = 96
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(0, 133)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(113, 13)
        Me.Label16.TabIndex = 97
        Me.Label16.Text = "CONNAISSEMENT"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(0, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 17)
        Me.Label2.TabIndex = 59
        Me.Label2.Text = "VEHICULE"
        '
        'ComboChauffeur
        '
        Me.ComboChauffeur.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboChauffeur.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboChauffeur.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboChauffeur.FormattingEnabled = True
        Me.ComboChauffeur.Location = New System.Drawing.Point(124, 68)
        Me.ComboChauffeur.Name = "ComboChauffeur"
        Me.ComboChauffeur.Size = New System.Drawing.Size(170, 21)
        Me.ComboChauffeur.TabIndex = 55
        '
        'ComboDestination
        '
        Me.ComboDestination.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboDestination.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboDestination.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDestination.FormattingEnabled = True
        Me.ComboDestination.Location = New System.Drawing.Point(427, 102)
        Me.ComboDestination.Name = "ComboDestination"
        Me.ComboDestination.Size = New System.Drawing.Size(141, 21)
        Me.ComboDestination.TabIndex = 53
        '
        'ComboProvenance
        '
        Me.ComboProvenance.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboProvenance.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboProvenance.DropDownWidth = 8
        Me.ComboProvenance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboProvenance.FormattingEnabled = True
        Me.ComboProvenance.Location = New System.Drawing.Point(125, 99)
        Me.ComboProvenance.Name = "ComboProvenance"
        Me.ComboProvenance.Size = New System.Drawing.Size(169, 21)
        Me.ComboProvenance.TabIndex = 52
        '
        'ComboVehicule
        '
        Me.ComboVehicule.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboVehicule.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboVehicule.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboVehicule.FormattingEnabled = True
        Me.ComboVehicule.Location = New System.Drawing.Point(124, 37)
        Me.ComboVehicule.Name = "ComboVehicule"
        Me.ComboVehicule.Size = New System.Drawing.Size(116, 24)
        Me.ComboVehicule.TabIndex = 50
        '
        'ComboAcceptation
        '
        Me.ComboAcceptation.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ComboAcceptation.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.ComboAcceptation.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.841584!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboAcceptation.FormattingEnabled = True
        Me.ComboAcceptation.Items.AddRange(New Object() {"Accepté", "Refoulé"})
        Me.ComboAcceptation.Location = New System.Drawing.Point(490, 589)
        Me.ComboAcceptation.Name = "ComboAcceptation"
        Me.ComboAcceptation.Size = New System.Drawing.Size(93, 21)
        Me.ComboAcceptation.TabIndex = 45
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(1055, 546)
        Me.ShapeContainer2.TabIndex = 70
        Me.ShapeContainer2.TabStop = False
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(596, 186)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(442, 396)
        '
        'Panel4
        '
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(2, 1)
        Me.Panel4.TabIndex = 62
        '
        'Panel10
        '
        Me.Panel10.Controls.Add(Me.Label3)
        Me.Panel10.Controls.Add(Me.Label20)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(11, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(242, 82)
        Me.Panel10.TabIndex = 64
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 25.0!)
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 49)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "L"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(2, 53)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 23)
        Me.Label20.TabIndex = 110
        Me.Label20.Text = "Label20"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripLabel1, Me.ToolStripLabel2})
        Me.ToolStrip1.Location = New System.Drawing.Point(8, 640)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(248, 20)
        Me.ToolStrip1.TabIndex = 65
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 17)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("Segoe UI", 9.267326!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.Red
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(104, 17)
        Me.ToolStripLabel1.Text = "ToolStripLabel1"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Font = New System.Drawing.Font("Segoe UI", 9.267326!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(104, 17)
        Me.ToolStripLabel2.Text = "ToolStripLabel2"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button3.Location = New System.Drawing.Point(12, 7)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(117, 41)
        Me.Button3.TabIndex = 6
        Me.Button3.Text = "NOUVEAU"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.LV_LogoSideWizard_00
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.btn_VersReglement)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Btn_Enregistrer)
        Me.Panel1.Controls.Add(Me.Btn_Imprimer)
        Me.Panel1.Controls.Add(Me.Btn_Nouveau)
        Me.Panel1.Controls.Add(Me.Btn_Capture)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 660)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1331, 89)
        Me.Panel1.TabIndex = 1
        '
        'btn_VersReglement
        '
        Me.btn_VersReglement.Location = New System.Drawing.Point(529, 14)
        Me.btn_VersReglement.Name = "btn_VersReglement"
        Me.btn_VersReglement.Size = New System.Drawing.Size(66, 50)
        Me.btn_VersReglement.TabIndex = 8
        Me.btn_VersReglement.Text = "VersRegl"
        Me.btn_VersReglement.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Button1.Image = My.Resources.Resources.btSupprimer32
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(1093, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 52)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "FERMER"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Btn_Enregistrer
        '
        Me.Btn_Enregistrer.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_Enregistrer.Image = My.Resources.Resources.Pict_ok_48_shadow
        Me.Btn_Enregistrer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Enregistrer.Location = New System.Drawing.Point(675, 13)
        Me.Btn_Enregistrer.Name = "Btn_Enregistrer"
        Me.Btn_Enregistrer.Size = New System.Drawing.Size(179, 52)
        Me.Btn_Enregistrer.TabIndex = 5
        Me.Btn_Enregistrer.Text = "ENREGISTRER"
        Me.Btn_Enregistrer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Enregistrer.UseVisualStyleBackColor = True
        '
        'Btn_Imprimer
        '
        Me.Btn_Imprimer.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_Imprimer.Image = My.Resources.Resources.btImprimer32
        Me.Btn_Imprimer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Imprimer.Location = New System.Drawing.Point(1013, 13)
        Me.Btn_Imprimer.Name = "Btn_Imprimer"
        Me.Btn_Imprimer.Size = New System.Drawing.Size(54, 52)
        Me.Btn_Imprimer.TabIndex = 4
        Me.Btn_Imprimer.Text = "IMPRIMER"
        Me.Btn_Imprimer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Imprimer.UseVisualStyleBackColor = True
        '
        'Btn_Nouveau
        '
        Me.Btn_Nouveau.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_Nouveau.Image = My.Resources.Resources.btModifier32
        Me.Btn_Nouveau.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Nouveau.Location = New System.Drawing.Point(12, 14)
        Me.Btn_Nouveau.Name = "Btn_Nouveau"
        Me.Btn_Nouveau.Size = New System.Drawing.Size(150, 52)
        Me.Btn_Nouveau.TabIndex = 6
        Me.Btn_Nouveau.Text = "NOUVEAU"
        Me.Btn_Nouveau.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Nouveau.UseVisualStyleBackColor = True
        '
        'Btn_Capture
        '
        Me.Btn_Capture.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_Capture.Image = My.Resources.Resources.C
        Me.Btn_Capture.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_Capture.Location = New System.Drawing.Point(261, 12)
        Me.Btn_Capture.Name = "Btn_Capture"
        Me.Btn_Capture.Size = New System.Drawing.Size(195, 52)
        Me.Btn_Capture.TabIndex = 3
        Me.Btn_Capture.Text = "APTURER"
        Me.Btn_Capture.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_Capture.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(0, 616)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(583, 100)
        Me.GroupBox1.Text = "SACHERIE ET LOT"
        Me.Panel5.Controls.Add(Me.GroupBox1)
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(6, 23)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(90, 13)
        Me.Label122.Text = "Sacs Sains"
        Me.GroupBox1.Controls.Add(Me.Label122)
        '
        'TextBoxSacSains
        '
        Me.TextBoxSacSains.Location = New System.Drawing.Point(100, 20)
        Me.TextBoxSacSains.Name = "TextBoxSacSains"
        Me.TextBoxSacSains.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxSacSains.Text = "0"
        Me.GroupBox1.Controls.Add(Me.TextBoxSacSains)
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(180, 23)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(95, 13)
        Me.Label123.Text = "Sacs Dechires"
        Me.GroupBox1.Controls.Add(Me.Label123)
        '
        'TextBoxSacDechires
        '
        Me.TextBoxSacDechires.Location = New System.Drawing.Point(280, 20)
        Me.TextBoxSacDechires.Name = "TextBoxSacDechires"
        Me.TextBoxSacDechires.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxSacDechires.Text = "0"
        Me.GroupBox1.Controls.Add(Me.TextBoxSacDechires)
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(360, 23)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(95, 13)
        Me.Label124.Text = "Sacs Recond."
        Me.GroupBox1.Controls.Add(Me.Label124)
        '
        'TextBoxSacRecond
        '
        Me.TextBoxSacRecond.Location = New System.Drawing.Point(470, 20)
        Me.TextBoxSacRecond.Name = "TextBoxSacRecond"
        Me.TextBoxSacRecond.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxSacRecond.Text = "0"
        Me.GroupBox1.Controls.Add(Me.TextBoxSacRecond)
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(6, 49)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(90, 13)
        Me.Label127.Text = "Coef Recond."
        Me.GroupBox1.Controls.Add(Me.Label127)
        '
        'TextBoxCoefRecond
        '
        Me.TextBoxCoefRecond.Location = New System.Drawing.Point(100, 46)
        Me.TextBoxCoefRecond.Name = "TextBoxCoefRecond"
        Me.TextBoxCoefRecond.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxCoefRecond.Text = "0"
        Me.GroupBox1.Controls.Add(Me.TextBoxCoefRecond)
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(180, 49)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(95, 13)
        Me.Label126.Text = "Tare Habillage"
        Me.GroupBox1.Controls.Add(Me.Label126)
        '
        'TextBoxTareHab
        '
        Me.TextBoxTareHab.Location = New System.Drawing.Point(280, 46)
        Me.TextBoxTareHab.Name = "TextBoxTareHab"
        Me.TextBoxTareHab.Size = New System.Drawing.Size(70, 21)
        Me.TextBoxTareHab.Text = "0"
        Me.GroupBox1.Controls.Add(Me.TextBoxTareHab)
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(360, 49)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(60, 13)
        Me.Label125.Text = "Marque"
        Me.GroupBox1.Controls.Add(Me.Label125)
        '
        'TextBoxMarque
        '
        Me.TextBoxMarque.Location = New System.Drawing.Point(430, 46)
        Me.TextBoxMarque.Name = "TextBoxMarque"
        Me.TextBoxMarque.Size = New System.Drawing.Size(140, 21)
        Me.GroupBox1.Controls.Add(Me.TextBoxMarque)
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(6, 75)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(90, 13)
        Me.Label72.Text = "Lot Brousse"
        Me.GroupBox1.Controls.Add(Me.Label72)
        '
        'TextBoxLotBrousse
        '
        Me.TextBoxLotBrousse.Location = New System.Drawing.Point(100, 72)
        Me.TextBoxLotBrousse.Name = "TextBoxLotBrousse"
        Me.TextBoxLotBrousse.Size = New System.Drawing.Size(140, 21)
        Me.GroupBox1.Controls.Add(Me.TextBoxLotBrousse)
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(603, 616)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(418, 100)
        Me.GroupBox2.Text = "OBSERVATIONS"
        Me.Panel5.Controls.Add(Me.GroupBox2)
        '
        'TextBox15
        '
        Me.TextBox15.Multiline = True
        Me.TextBox15.Location = New System.Drawing.Point(6, 18)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(406, 76)
        Me.GroupBox2.Controls.Add(Me.TextBox15)
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(6, 262)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(110, 74)
        Me.GroupBox3.Text = "TYPE"
        Me.Panel2.Controls.Add(Me.GroupBox3)
        '
        'rdBtnPE
        '
        Me.rdBtnPE.Location = New System.Drawing.Point(8, 20)
        Me.rdBtnPE.Name = "rdBtnPE"
        Me.rdBtnPE.Size = New System.Drawing.Size(90, 17)
        Me.rdBtnPE.Text = "PE"
        Me.GroupBox3.Controls.Add(Me.rdBtnPE)
        '
        'rdBtnGE
        '
        Me.rdBtnGE.Location = New System.Drawing.Point(8, 44)
        Me.rdBtnGE.Name = "rdBtnGE"
        Me.rdBtnGE.Size = New System.Drawing.Size(90, 17)
        Me.rdBtnGE.Text = "GE"
        Me.GroupBox3.Controls.Add(Me.rdBtnGE)
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(122, 292)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(115, 44)
        Me.GroupBox4.Text = "EUDR"
        Me.Panel2.Controls.Add(Me.GroupBox4)
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton1.Text = "OUI"
        Me.GroupBox4.Controls.Add(Me.RadioButton1)
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(58, 18)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(50, 17)
        Me.RadioButton2.Text = "NON"
        Me.GroupBox4.Controls.Add(Me.RadioButton2)
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(10, 345)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(90, 13)
        Me.Label64.Text = "TRANSITAIRE"
        Me.Panel16.Controls.Add(Me.Label64)
        '
        'TextBoxTransitaire
        '
        Me.TextBoxTransitaire.Location = New System.Drawing.Point(111, 342)
        Me.TextBoxTransitaire.Name = "TextBoxTransitaire"
        Me.TextBoxTransitaire.Size = New System.Drawing.Size(290, 21)
        Me.Panel16.Controls.Add(Me.TextBoxTransitaire)
        '
        'cmbCodeCieMaritime
        '
        Me.cmbCodeCieMaritime.Location = New System.Drawing.Point(111, 369)
        Me.cmbCodeCieMaritime.Name = "cmbCodeCieMaritime"
        Me.cmbCodeCieMaritime.Size = New System.Drawing.Size(60, 21)
        Me.Panel16.Controls.Add(Me.cmbCodeCieMaritime)
        '
        'cmbLibelleCieMaritime
        '
        Me.cmbLibelleCieMaritime.Location = New System.Drawing.Point(175, 369)
        Me.cmbLibelleCieMaritime.Name = "cmbLibelleCieMaritime"
        Me.cmbLibelleCieMaritime.Size = New System.Drawing.Size(226, 21)
        Me.Panel16.Controls.Add(Me.cmbLibelleCieMaritime)
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(181, 26)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem1.Text = "2eme PESEE"
        '
        'FrmPesee
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1331, 749)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmPesee"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DALVENIX"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        CType(Me.PicRetour, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.TabAnalyse.ResumeLayout(False)
        Me.TabPageCacao.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.TabPageCafe.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPageHorsNormes.ResumeLayout(False)
        Me.TabPageHorsNormes.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.TabPageEmpo.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
