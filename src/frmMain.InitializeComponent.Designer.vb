Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabConfig = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.grpOutptOptions = New System.Windows.Forms.GroupBox()
        Me.bs_amps_option = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsAmps = New GalnoRio.dsAmps()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.chkClaimUdf = New System.Windows.Forms.CheckBox()
        Me.chkCreateUdf = New System.Windows.Forms.CheckBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtUsername = New System.Windows.Forms.TextBox()
        Me.grpInptOptions = New System.Windows.Forms.GroupBox()
        Me.chkHmoClaim = New System.Windows.Forms.CheckBox()
        Me.chkCreateEpisode = New System.Windows.Forms.CheckBox()
        Me.chkUpdateDrg = New System.Windows.Forms.CheckBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtDrgPrefix = New System.Windows.Forms.TextBox()
        Me.cboServiceCategory = New System.Windows.Forms.ComboBox()
        Me.bs_cr2_service_category = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lblTabConfig = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboNoteOwner = New System.Windows.Forms.ComboBox()
        Me.bs_note_owner = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboNotePriority = New System.Windows.Forms.ComboBox()
        Me.bs_note_priority = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboNoteStatus = New System.Windows.Forms.ComboBox()
        Me.bs_note_status = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboNoteSubject = New System.Windows.Forms.ComboBox()
        Me.bs_note_subject = New System.Windows.Forms.BindingSource(Me.components)
        Me.cboNoteCategory = New System.Windows.Forms.ComboBox()
        Me.bs_note_category = New System.Windows.Forms.BindingSource(Me.components)
        Me.chkCreateNote = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lblNoPermission = New System.Windows.Forms.Label()
        Me.btnReinstall = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.tabEdits = New System.Windows.Forms.TabPage()
        Me.tabGrids = New System.Windows.Forms.TabControl()
        Me.tabApcEdit = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgApcEdit = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActionidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.bsEditAction = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.bsEob1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.bsEob2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctxAPC = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyAPC = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsEditApc = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabAscEdit = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel13 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgAscEdit = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn23 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn24 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn25 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctxASC = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyASC = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsEditAsc = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.tabEsrdEdit = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel11 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgEsrdEdit = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn17 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn18 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn19 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctxESRD = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyESRD = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsEditEsrd = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tabHhaEdit = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel12 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgHhaEdit = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn20 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn21 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn22 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctxHHA = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyHHA = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsEditHha = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tabDrgEdit = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel6 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgDrgEdit = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ActionidDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctxDRG = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyDRG = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsEditDrg = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tabLtchEdit = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel9 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgLtchEdit = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn11 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn12 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn13 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctxLTCH = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyLTCH = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsEditLtch = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.tabPsychEdit = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel5 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgPsychEdit = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn4 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn7 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctxPsych = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyPsych = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsEditPsych = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tabRehabEdit = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel7 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgRehabEdit = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn8 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn9 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn10 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctxRehab = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyRehab = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsEditRehab = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.tabSnfEdit = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel10 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgSnfEdit = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewComboBoxColumn14 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn15 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewComboBoxColumn16 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ctxSNF = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopySNF = New System.Windows.Forms.ToolStripMenuItem()
        Me.bsEditSnf = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tabContracts = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.dgContract = New System.Windows.Forms.DataGridView()
        Me.ContractudDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UseallowedamountDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UseinpatientpricingDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.UseoutpatientpricingDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ContractidDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bs_contract = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tabCheck = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.gridCheck = New System.Windows.Forms.DataGridView()
        Me.ctxCheck = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabLog = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel8 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.dgLog = New System.Windows.Forms.DataGridView()
        Me.ctxLog = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabTest = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel14 = New System.Windows.Forms.TableLayoutPanel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtReturnXml = New System.Windows.Forms.TextBox()
        Me.btnTest = New System.Windows.Forms.Button()
        Me.txtTestXml = New System.Windows.Forms.TextBox()
        Me.txtTestClaimUd = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle()
        Me.MainMenu = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuConnect = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuGalnoRioDoc = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.menuDebug = New System.Windows.Forms.ToolStripMenuItem()
        Me.Ta_amps_edit = New GalnoRio.dsAmpsTableAdapters.ta_amps_edit()
        Me.Ta_amps_edit_action = New GalnoRio.dsAmpsTableAdapters.ta_amps_edit_action()
        Me.Ta_eob1 = New GalnoRio.dsAmpsTableAdapters.ta_eob1()
        Me.Ta_eob2 = New GalnoRio.dsAmpsTableAdapters.ta_eob2()
        Me.Ta_amps_option = New GalnoRio.dsAmpsTableAdapters.Ta_amps_option()
        Me.Ta_note_category = New GalnoRio.dsAmpsTableAdapters.ta_note_category()
        Me.Ta_note_subject = New GalnoRio.dsAmpsTableAdapters.ta_note_subject()
        Me.Ta_note_owner = New GalnoRio.dsAmpsTableAdapters.ta_note_owner()
        Me.Ta_note_status = New GalnoRio.dsAmpsTableAdapters.ta_note_status()
        Me.Ta_note_priority = New GalnoRio.dsAmpsTableAdapters.ta_note_priority()
        Me.Ta_cr2_service_category = New GalnoRio.dsAmpsTableAdapters.ta_cr2_service_category()
        Me.Ta_contract = New GalnoRio.dsAmpsTableAdapters.ta_contract()
        Me.tabMain.SuspendLayout()
        Me.tabConfig.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.bs_amps_option, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsAmps, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grpInptOptions.SuspendLayout()
        CType(Me.bs_cr2_service_category, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.bs_note_owner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_note_priority, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_note_status, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_note_subject, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_note_category, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.tabEdits.SuspendLayout()
        Me.tabGrids.SuspendLayout()
        Me.tabApcEdit.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.dgApcEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEditAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEob1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEob2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxAPC.SuspendLayout()
        CType(Me.bsEditApc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.tabAscEdit.SuspendLayout()
        Me.TableLayoutPanel13.SuspendLayout()
        CType(Me.dgAscEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxASC.SuspendLayout()
        CType(Me.bsEditAsc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel13.SuspendLayout()
        Me.tabEsrdEdit.SuspendLayout()
        Me.TableLayoutPanel11.SuspendLayout()
        CType(Me.dgEsrdEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxESRD.SuspendLayout()
        CType(Me.bsEditEsrd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        Me.tabHhaEdit.SuspendLayout()
        Me.TableLayoutPanel12.SuspendLayout()
        CType(Me.dgHhaEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxHHA.SuspendLayout()
        CType(Me.bsEditHha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel12.SuspendLayout()
        Me.tabDrgEdit.SuspendLayout()
        Me.TableLayoutPanel6.SuspendLayout()
        CType(Me.dgDrgEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxDRG.SuspendLayout()
        CType(Me.bsEditDrg, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.tabLtchEdit.SuspendLayout()
        Me.TableLayoutPanel9.SuspendLayout()
        CType(Me.dgLtchEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxLTCH.SuspendLayout()
        CType(Me.bsEditLtch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.tabPsychEdit.SuspendLayout()
        Me.TableLayoutPanel5.SuspendLayout()
        CType(Me.dgPsychEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxPsych.SuspendLayout()
        CType(Me.bsEditPsych, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.tabRehabEdit.SuspendLayout()
        Me.TableLayoutPanel7.SuspendLayout()
        CType(Me.dgRehabEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxRehab.SuspendLayout()
        CType(Me.bsEditRehab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.tabSnfEdit.SuspendLayout()
        Me.TableLayoutPanel10.SuspendLayout()
        CType(Me.dgSnfEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxSNF.SuspendLayout()
        CType(Me.bsEditSnf, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel10.SuspendLayout()
        Me.tabContracts.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.dgContract, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bs_contract, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.tabCheck.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.gridCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxCheck.SuspendLayout()
        Me.tabLog.SuspendLayout()
        Me.TableLayoutPanel8.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.dgLog, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ctxLog.SuspendLayout()
        Me.tabTest.SuspendLayout()
        Me.TableLayoutPanel14.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.MainMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabConfig)
        Me.tabMain.Controls.Add(Me.tabEdits)
        Me.tabMain.Controls.Add(Me.tabContracts)
        Me.tabMain.Controls.Add(Me.tabCheck)
        Me.tabMain.Controls.Add(Me.tabLog)
        Me.tabMain.Controls.Add(Me.tabTest)
        Me.tabMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabMain.Location = New System.Drawing.Point(0, 24)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.Size = New System.Drawing.Size(624, 488)
        Me.tabMain.TabIndex = 0
        '
        'tabConfig
        '
        Me.tabConfig.Controls.Add(Me.TableLayoutPanel2)
        Me.tabConfig.Location = New System.Drawing.Point(4, 22)
        Me.tabConfig.Name = "tabConfig"
        Me.tabConfig.Padding = New System.Windows.Forms.Padding(3)
        Me.tabConfig.Size = New System.Drawing.Size(616, 462)
        Me.tabConfig.TabIndex = 3
        Me.tabConfig.Text = "Config"
        Me.tabConfig.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.grpOutptOptions, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.grpInptOptions, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Panel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.GroupBox3, 0, 3)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(610, 456)
        Me.TableLayoutPanel2.TabIndex = 10
        '
        'grpOutptOptions
        '
        Me.grpOutptOptions.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpOutptOptions.Location = New System.Drawing.Point(3, 232)
        Me.grpOutptOptions.Name = "grpOutptOptions"
        Me.grpOutptOptions.Size = New System.Drawing.Size(299, 51)
        Me.grpOutptOptions.TabIndex = 11
        Me.grpOutptOptions.TabStop = False
        Me.grpOutptOptions.Text = "APC Options"
        '
        'bs_amps_option
        '
        Me.bs_amps_option.AllowNew = False
        Me.bs_amps_option.DataMember = "amps_option"
        Me.bs_amps_option.DataSource = Me.dsAmps
        Me.bs_amps_option.Filter = "amps_option_id = 1"
        '
        'dsAmps
        '
        Me.dsAmps.DataSetName = "dsAmps"
        Me.dsAmps.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.chkClaimUdf)
        Me.GroupBox1.Controls.Add(Me.chkCreateUdf)
        Me.GroupBox1.Controls.Add(Me.txtPassword)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.txtUsername)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 33)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(295, 134)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "General Options"
        '
        'chkClaimUdf
        '
        Me.chkClaimUdf.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkClaimUdf.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bs_amps_option, "claim_udf", True))
        Me.chkClaimUdf.Location = New System.Drawing.Point(6, 104)
        Me.chkClaimUdf.Name = "chkClaimUdf"
        Me.chkClaimUdf.Size = New System.Drawing.Size(117, 24)
        Me.chkClaimUdf.TabIndex = 6
        Me.chkClaimUdf.Text = "Claim Udf"
        Me.chkClaimUdf.UseVisualStyleBackColor = True
        '
        'chkCreateUdf
        '
        Me.chkCreateUdf.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCreateUdf.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bs_amps_option, "create_udf", True))
        Me.chkCreateUdf.Location = New System.Drawing.Point(6, 74)
        Me.chkCreateUdf.Name = "chkCreateUdf"
        Me.chkCreateUdf.Size = New System.Drawing.Size(117, 24)
        Me.chkCreateUdf.TabIndex = 5
        Me.chkCreateUdf.Text = "Create Udf"
        Me.chkCreateUdf.UseVisualStyleBackColor = True
        '
        'txtPassword
        '
        Me.txtPassword.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bs_amps_option, "password", True))
        Me.txtPassword.Location = New System.Drawing.Point(108, 47)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword.Size = New System.Drawing.Size(181, 20)
        Me.txtPassword.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Password"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Username"
        '
        'txtUsername
        '
        Me.txtUsername.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bs_amps_option, "username", True))
        Me.txtUsername.Location = New System.Drawing.Point(108, 20)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(181, 20)
        Me.txtUsername.TabIndex = 0
        '
        'grpInptOptions
        '
        Me.grpInptOptions.Controls.Add(Me.chkHmoClaim)
        Me.grpInptOptions.Controls.Add(Me.chkCreateEpisode)
        Me.grpInptOptions.Controls.Add(Me.chkUpdateDrg)
        Me.grpInptOptions.Controls.Add(Me.Label11)
        Me.grpInptOptions.Controls.Add(Me.Label10)
        Me.grpInptOptions.Controls.Add(Me.txtDrgPrefix)
        Me.grpInptOptions.Controls.Add(Me.cboServiceCategory)
        Me.grpInptOptions.Location = New System.Drawing.Point(308, 232)
        Me.grpInptOptions.Name = "grpInptOptions"
        Me.TableLayoutPanel2.SetRowSpan(Me.grpInptOptions, 2)
        Me.grpInptOptions.Size = New System.Drawing.Size(295, 156)
        Me.grpInptOptions.TabIndex = 9
        Me.grpInptOptions.TabStop = False
        Me.grpInptOptions.Text = "INPT Options"
        '
        'chkHmoClaim
        '
        Me.chkHmoClaim.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkHmoClaim.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bs_amps_option, "hmo_claim", True))
        Me.chkHmoClaim.Location = New System.Drawing.Point(5, 132)
        Me.chkHmoClaim.Name = "chkHmoClaim"
        Me.chkHmoClaim.Size = New System.Drawing.Size(118, 24)
        Me.chkHmoClaim.TabIndex = 19
        Me.chkHmoClaim.Text = "HMO Claim"
        Me.chkHmoClaim.UseVisualStyleBackColor = True
        '
        'chkCreateEpisode
        '
        Me.chkCreateEpisode.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCreateEpisode.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bs_amps_option, "create_episode", True))
        Me.chkCreateEpisode.Location = New System.Drawing.Point(6, 19)
        Me.chkCreateEpisode.Name = "chkCreateEpisode"
        Me.chkCreateEpisode.Size = New System.Drawing.Size(117, 24)
        Me.chkCreateEpisode.TabIndex = 18
        Me.chkCreateEpisode.Text = "Create Episode"
        Me.chkCreateEpisode.UseVisualStyleBackColor = True
        '
        'chkUpdateDrg
        '
        Me.chkUpdateDrg.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkUpdateDrg.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bs_amps_option, "update_drg", True))
        Me.chkUpdateDrg.Location = New System.Drawing.Point(5, 76)
        Me.chkUpdateDrg.Name = "chkUpdateDrg"
        Me.chkUpdateDrg.Size = New System.Drawing.Size(118, 24)
        Me.chkUpdateDrg.TabIndex = 17
        Me.chkUpdateDrg.Text = "Update Drg"
        Me.chkUpdateDrg.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 109)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 13)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Drg Prefix"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 13)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Service Category"
        '
        'txtDrgPrefix
        '
        Me.txtDrgPrefix.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bs_amps_option, "drg_prefix", True))
        Me.txtDrgPrefix.Location = New System.Drawing.Point(108, 106)
        Me.txtDrgPrefix.Name = "txtDrgPrefix"
        Me.txtDrgPrefix.Size = New System.Drawing.Size(121, 20)
        Me.txtDrgPrefix.TabIndex = 14
        '
        'cboServiceCategory
        '
        Me.cboServiceCategory.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bs_amps_option, "service_category_id", True))
        Me.cboServiceCategory.DataSource = Me.bs_cr2_service_category
        Me.cboServiceCategory.DisplayMember = "cr2_service_category_ud"
        Me.cboServiceCategory.FormattingEnabled = True
        Me.cboServiceCategory.Location = New System.Drawing.Point(108, 49)
        Me.cboServiceCategory.Name = "cboServiceCategory"
        Me.cboServiceCategory.Size = New System.Drawing.Size(121, 21)
        Me.cboServiceCategory.TabIndex = 13
        Me.cboServiceCategory.ValueMember = "cr2_service_category_id"
        '
        'bs_cr2_service_category
        '
        Me.bs_cr2_service_category.DataMember = "cr2_service_category"
        Me.bs_cr2_service_category.DataSource = Me.dsAmps
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel2.SetColumnSpan(Me.Panel1, 2)
        Me.Panel1.Controls.Add(Me.lblTabConfig)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(604, 24)
        Me.Panel1.TabIndex = 1
        '
        'lblTabConfig
        '
        Me.lblTabConfig.AutoSize = True
        Me.lblTabConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTabConfig.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblTabConfig.Location = New System.Drawing.Point(4, 3)
        Me.lblTabConfig.Name = "lblTabConfig"
        Me.lblTabConfig.Size = New System.Drawing.Size(168, 15)
        Me.lblTabConfig.TabIndex = 0
        Me.lblTabConfig.Text = "AMP$.PCM Configuration"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.cboNoteOwner)
        Me.GroupBox2.Controls.Add(Me.cboNotePriority)
        Me.GroupBox2.Controls.Add(Me.cboNoteStatus)
        Me.GroupBox2.Controls.Add(Me.cboNoteSubject)
        Me.GroupBox2.Controls.Add(Me.cboNoteCategory)
        Me.GroupBox2.Controls.Add(Me.chkCreateNote)
        Me.GroupBox2.Location = New System.Drawing.Point(308, 33)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(295, 193)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Note Options"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 161)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "Note Owner"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(64, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Note Priority"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(6, 107)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(63, 13)
        Me.Label7.TabIndex = 15
        Me.Label7.Text = "Note Status"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Note Subject"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(75, 13)
        Me.Label5.TabIndex = 13
        Me.Label5.Text = "Note Category"
        '
        'cboNoteOwner
        '
        Me.cboNoteOwner.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bs_amps_option, "note_owner_id", True))
        Me.cboNoteOwner.DataSource = Me.bs_note_owner
        Me.cboNoteOwner.DisplayMember = "note_owner_ud"
        Me.cboNoteOwner.FormattingEnabled = True
        Me.cboNoteOwner.Location = New System.Drawing.Point(108, 158)
        Me.cboNoteOwner.Name = "cboNoteOwner"
        Me.cboNoteOwner.Size = New System.Drawing.Size(121, 21)
        Me.cboNoteOwner.TabIndex = 12
        Me.cboNoteOwner.ValueMember = "note_owner_id"
        '
        'bs_note_owner
        '
        Me.bs_note_owner.DataMember = "note_owner"
        Me.bs_note_owner.DataSource = Me.dsAmps
        '
        'cboNotePriority
        '
        Me.cboNotePriority.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bs_amps_option, "note_priority_id", True))
        Me.cboNotePriority.DataSource = Me.bs_note_priority
        Me.cboNotePriority.DisplayMember = "note_priority_ud"
        Me.cboNotePriority.FormattingEnabled = True
        Me.cboNotePriority.Location = New System.Drawing.Point(108, 131)
        Me.cboNotePriority.Name = "cboNotePriority"
        Me.cboNotePriority.Size = New System.Drawing.Size(121, 21)
        Me.cboNotePriority.TabIndex = 11
        Me.cboNotePriority.ValueMember = "note_priority_id"
        '
        'bs_note_priority
        '
        Me.bs_note_priority.DataMember = "note_priority"
        Me.bs_note_priority.DataSource = Me.dsAmps
        '
        'cboNoteStatus
        '
        Me.cboNoteStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bs_amps_option, "note_status_id", True))
        Me.cboNoteStatus.DataSource = Me.bs_note_status
        Me.cboNoteStatus.DisplayMember = "note_status_ud"
        Me.cboNoteStatus.FormattingEnabled = True
        Me.cboNoteStatus.Location = New System.Drawing.Point(108, 104)
        Me.cboNoteStatus.Name = "cboNoteStatus"
        Me.cboNoteStatus.Size = New System.Drawing.Size(121, 21)
        Me.cboNoteStatus.TabIndex = 10
        Me.cboNoteStatus.ValueMember = "note_status_id"
        '
        'bs_note_status
        '
        Me.bs_note_status.DataMember = "note_status"
        Me.bs_note_status.DataSource = Me.dsAmps
        '
        'cboNoteSubject
        '
        Me.cboNoteSubject.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bs_amps_option, "note_subject_id", True))
        Me.cboNoteSubject.DataSource = Me.bs_note_subject
        Me.cboNoteSubject.DisplayMember = "note_subject_ud"
        Me.cboNoteSubject.FormattingEnabled = True
        Me.cboNoteSubject.Location = New System.Drawing.Point(108, 77)
        Me.cboNoteSubject.Name = "cboNoteSubject"
        Me.cboNoteSubject.Size = New System.Drawing.Size(121, 21)
        Me.cboNoteSubject.TabIndex = 9
        Me.cboNoteSubject.ValueMember = "note_subject_id"
        '
        'bs_note_subject
        '
        Me.bs_note_subject.DataMember = "note_subject"
        Me.bs_note_subject.DataSource = Me.dsAmps
        '
        'cboNoteCategory
        '
        Me.cboNoteCategory.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.bs_amps_option, "note_category_id", True))
        Me.cboNoteCategory.DataSource = Me.bs_note_category
        Me.cboNoteCategory.DisplayMember = "note_category_ud"
        Me.cboNoteCategory.FormattingEnabled = True
        Me.cboNoteCategory.Location = New System.Drawing.Point(108, 50)
        Me.cboNoteCategory.Name = "cboNoteCategory"
        Me.cboNoteCategory.Size = New System.Drawing.Size(121, 21)
        Me.cboNoteCategory.TabIndex = 8
        Me.cboNoteCategory.ValueMember = "note_category_id"
        '
        'bs_note_category
        '
        Me.bs_note_category.DataMember = "note_category"
        Me.bs_note_category.DataSource = Me.dsAmps
        '
        'chkCreateNote
        '
        Me.chkCreateNote.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkCreateNote.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bs_amps_option, "create_note", True))
        Me.chkCreateNote.Location = New System.Drawing.Point(6, 19)
        Me.chkCreateNote.Name = "chkCreateNote"
        Me.chkCreateNote.Size = New System.Drawing.Size(117, 24)
        Me.chkCreateNote.TabIndex = 7
        Me.chkCreateNote.Text = "Create Note"
        Me.chkCreateNote.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblNoPermission)
        Me.GroupBox3.Controls.Add(Me.btnReinstall)
        Me.GroupBox3.Controls.Add(Me.Label24)
        Me.GroupBox3.Location = New System.Drawing.Point(3, 403)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(299, 50)
        Me.GroupBox3.TabIndex = 13
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "AMP$ Install"
        '
        'lblNoPermission
        '
        Me.lblNoPermission.AutoSize = True
        Me.lblNoPermission.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblNoPermission.Location = New System.Drawing.Point(189, 21)
        Me.lblNoPermission.Name = "lblNoPermission"
        Me.lblNoPermission.Size = New System.Drawing.Size(71, 13)
        Me.lblNoPermission.TabIndex = 14
        Me.lblNoPermission.Text = "Not Permitted"
        '
        'btnReinstall
        '
        Me.btnReinstall.Enabled = False
        Me.btnReinstall.Location = New System.Drawing.Point(108, 16)
        Me.btnReinstall.Name = "btnReinstall"
        Me.btnReinstall.Size = New System.Drawing.Size(75, 23)
        Me.btnReinstall.TabIndex = 13
        Me.btnReinstall.Text = "Reinstall"
        Me.btnReinstall.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(6, 21)
        Me.Label24.Margin = New System.Windows.Forms.Padding(3)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(61, 13)
        Me.Label24.TabIndex = 12
        Me.Label24.Text = "Procedures"
        '
        'tabEdits
        '
        Me.tabEdits.Controls.Add(Me.tabGrids)
        Me.tabEdits.Location = New System.Drawing.Point(4, 22)
        Me.tabEdits.Name = "tabEdits"
        Me.tabEdits.Padding = New System.Windows.Forms.Padding(3)
        Me.tabEdits.Size = New System.Drawing.Size(616, 462)
        Me.tabEdits.TabIndex = 4
        Me.tabEdits.Text = "Edits"
        Me.tabEdits.UseVisualStyleBackColor = True
        '
        'tabGrids
        '
        Me.tabGrids.Controls.Add(Me.tabApcEdit)
        Me.tabGrids.Controls.Add(Me.tabAscEdit)
        Me.tabGrids.Controls.Add(Me.tabEsrdEdit)
        Me.tabGrids.Controls.Add(Me.tabHhaEdit)
        Me.tabGrids.Controls.Add(Me.tabDrgEdit)
        Me.tabGrids.Controls.Add(Me.tabLtchEdit)
        Me.tabGrids.Controls.Add(Me.tabPsychEdit)
        Me.tabGrids.Controls.Add(Me.tabRehabEdit)
        Me.tabGrids.Controls.Add(Me.tabSnfEdit)
        Me.tabGrids.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabGrids.Location = New System.Drawing.Point(3, 3)
        Me.tabGrids.Margin = New System.Windows.Forms.Padding(0)
        Me.tabGrids.Name = "tabGrids"
        Me.tabGrids.SelectedIndex = 0
        Me.tabGrids.Size = New System.Drawing.Size(610, 456)
        Me.tabGrids.TabIndex = 1
        '
        'tabApcEdit
        '
        Me.tabApcEdit.Controls.Add(Me.TableLayoutPanel4)
        Me.tabApcEdit.Location = New System.Drawing.Point(4, 22)
        Me.tabApcEdit.Name = "tabApcEdit"
        Me.tabApcEdit.Size = New System.Drawing.Size(602, 430)
        Me.tabApcEdit.TabIndex = 0
        Me.tabApcEdit.Text = "APC"
        Me.tabApcEdit.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Controls.Add(Me.dgApcEdit, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.Panel2, 0, 0)
        Me.TableLayoutPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.RowCount = 2
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(602, 430)
        Me.TableLayoutPanel4.TabIndex = 0
        '
        'dgApcEdit
        '
        Me.dgApcEdit.AllowUserToAddRows = False
        Me.dgApcEdit.AllowUserToDeleteRows = False
        Me.dgApcEdit.AutoGenerateColumns = False
        Me.dgApcEdit.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgApcEdit.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgApcEdit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgApcEdit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn20, Me.ActionidDataGridViewTextBoxColumn, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.dgApcEdit.ContextMenuStrip = Me.ctxAPC
        Me.dgApcEdit.DataSource = Me.bsEditApc
        Me.dgApcEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgApcEdit.Location = New System.Drawing.Point(3, 33)
        Me.dgApcEdit.Name = "dgApcEdit"
        Me.dgApcEdit.RowHeadersVisible = False
        Me.dgApcEdit.Size = New System.Drawing.Size(596, 394)
        Me.dgApcEdit.TabIndex = 0
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "code_ud"
        Me.DataGridViewTextBoxColumn17.FillWeight = 31.53435!
        Me.DataGridViewTextBoxColumn17.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.ReadOnly = True
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "descr"
        Me.DataGridViewTextBoxColumn18.HeaderText = "Descr"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "disposition"
        Me.DataGridViewTextBoxColumn20.FillWeight = 31.53435!
        Me.DataGridViewTextBoxColumn20.HeaderText = "Disposition"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'ActionidDataGridViewTextBoxColumn
        '
        Me.ActionidDataGridViewTextBoxColumn.DataPropertyName = "action_id"
        Me.ActionidDataGridViewTextBoxColumn.DataSource = Me.bsEditAction
        Me.ActionidDataGridViewTextBoxColumn.DisplayMember = "amps_edit_action_ud"
        Me.ActionidDataGridViewTextBoxColumn.FillWeight = 31.53435!
        Me.ActionidDataGridViewTextBoxColumn.HeaderText = "Action"
        Me.ActionidDataGridViewTextBoxColumn.Name = "ActionidDataGridViewTextBoxColumn"
        Me.ActionidDataGridViewTextBoxColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ActionidDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ActionidDataGridViewTextBoxColumn.ValueMember = "amps_edit_action_id"
        '
        'bsEditAction
        '
        Me.bsEditAction.DataMember = "amps_edit_action"
        Me.bsEditAction.DataSource = Me.dsAmps
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "eob_1_id"
        Me.DataGridViewTextBoxColumn21.DataSource = Me.bsEob1
        Me.DataGridViewTextBoxColumn21.DisplayMember = "eob_ud"
        Me.DataGridViewTextBoxColumn21.FillWeight = 31.53435!
        Me.DataGridViewTextBoxColumn21.HeaderText = "Eob 1"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        Me.DataGridViewTextBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn21.ValueMember = "eob_id"
        '
        'bsEob1
        '
        Me.bsEob1.DataMember = "eob1"
        Me.bsEob1.DataSource = Me.dsAmps
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "eob_2_id"
        Me.DataGridViewTextBoxColumn22.DataSource = Me.bsEob2
        Me.DataGridViewTextBoxColumn22.DisplayMember = "eob_ud"
        Me.DataGridViewTextBoxColumn22.FillWeight = 31.53435!
        Me.DataGridViewTextBoxColumn22.HeaderText = "Eob 2"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn22.ValueMember = "eob_id"
        '
        'bsEob2
        '
        Me.bsEob2.DataMember = "eob2"
        Me.bsEob2.DataSource = Me.dsAmps
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "amps_edit_id"
        Me.DataGridViewTextBoxColumn15.HeaderText = "amps_edit_id"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.ReadOnly = True
        Me.DataGridViewTextBoxColumn15.Visible = False
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn16.HeaderText = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        '
        'ctxAPC
        '
        Me.ctxAPC.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyAPC})
        Me.ctxAPC.Name = "ctxAPC"
        Me.ctxAPC.Size = New System.Drawing.Size(103, 26)
        '
        'CopyAPC
        '
        Me.CopyAPC.Name = "CopyAPC"
        Me.CopyAPC.Size = New System.Drawing.Size(102, 22)
        Me.CopyAPC.Text = "Copy"
        '
        'bsEditApc
        '
        Me.bsEditApc.AllowNew = False
        Me.bsEditApc.DataMember = "amps_edit"
        Me.bsEditApc.DataSource = Me.dsAmps
        Me.bsEditApc.Filter = "amps_edit_type_id = 1"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(3, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(596, 24)
        Me.Panel2.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(4, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "APC Edits"
        '
        'tabAscEdit
        '
        Me.tabAscEdit.Controls.Add(Me.TableLayoutPanel13)
        Me.tabAscEdit.Location = New System.Drawing.Point(4, 22)
        Me.tabAscEdit.Name = "tabAscEdit"
        Me.tabAscEdit.Size = New System.Drawing.Size(602, 430)
        Me.tabAscEdit.TabIndex = 7
        Me.tabAscEdit.Text = "ASC"
        Me.tabAscEdit.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel13
        '
        Me.TableLayoutPanel13.ColumnCount = 1
        Me.TableLayoutPanel13.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Controls.Add(Me.dgAscEdit, 0, 1)
        Me.TableLayoutPanel13.Controls.Add(Me.Panel13, 0, 0)
        Me.TableLayoutPanel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel13.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel13.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel13.Name = "TableLayoutPanel13"
        Me.TableLayoutPanel13.RowCount = 2
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel13.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel13.Size = New System.Drawing.Size(602, 430)
        Me.TableLayoutPanel13.TabIndex = 2
        '
        'dgAscEdit
        '
        Me.dgAscEdit.AllowUserToAddRows = False
        Me.dgAscEdit.AllowUserToDeleteRows = False
        Me.dgAscEdit.AutoGenerateColumns = False
        Me.dgAscEdit.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgAscEdit.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgAscEdit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgAscEdit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewComboBoxColumn23, Me.DataGridViewComboBoxColumn24, Me.DataGridViewComboBoxColumn25, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59})
        Me.dgAscEdit.ContextMenuStrip = Me.ctxASC
        Me.dgAscEdit.DataSource = Me.bsEditAsc
        Me.dgAscEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgAscEdit.Location = New System.Drawing.Point(3, 33)
        Me.dgAscEdit.Name = "dgAscEdit"
        Me.dgAscEdit.RowHeadersVisible = False
        Me.dgAscEdit.Size = New System.Drawing.Size(596, 394)
        Me.dgAscEdit.TabIndex = 4
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "code_ud"
        Me.DataGridViewTextBoxColumn60.FillWeight = 24.97462!
        Me.DataGridViewTextBoxColumn60.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        Me.DataGridViewTextBoxColumn60.ReadOnly = True
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "descr"
        Me.DataGridViewTextBoxColumn61.HeaderText = "Descr"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        Me.DataGridViewTextBoxColumn61.ReadOnly = True
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "disposition"
        Me.DataGridViewTextBoxColumn62.HeaderText = "Disposition"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        Me.DataGridViewTextBoxColumn62.Visible = False
        '
        'DataGridViewComboBoxColumn23
        '
        Me.DataGridViewComboBoxColumn23.DataPropertyName = "action_id"
        Me.DataGridViewComboBoxColumn23.DataSource = Me.bsEditAction
        Me.DataGridViewComboBoxColumn23.DisplayMember = "amps_edit_action_ud"
        Me.DataGridViewComboBoxColumn23.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn23.HeaderText = "Action"
        Me.DataGridViewComboBoxColumn23.Name = "DataGridViewComboBoxColumn23"
        Me.DataGridViewComboBoxColumn23.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn23.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn23.ValueMember = "amps_edit_action_id"
        '
        'DataGridViewComboBoxColumn24
        '
        Me.DataGridViewComboBoxColumn24.DataPropertyName = "eob_1_id"
        Me.DataGridViewComboBoxColumn24.DataSource = Me.bsEob1
        Me.DataGridViewComboBoxColumn24.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn24.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn24.HeaderText = "Eob 1"
        Me.DataGridViewComboBoxColumn24.Name = "DataGridViewComboBoxColumn24"
        Me.DataGridViewComboBoxColumn24.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn24.ValueMember = "eob_id"
        '
        'DataGridViewComboBoxColumn25
        '
        Me.DataGridViewComboBoxColumn25.DataPropertyName = "eob_2_id"
        Me.DataGridViewComboBoxColumn25.DataSource = Me.bsEob2
        Me.DataGridViewComboBoxColumn25.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn25.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn25.HeaderText = "Eob 2"
        Me.DataGridViewComboBoxColumn25.Name = "DataGridViewComboBoxColumn25"
        Me.DataGridViewComboBoxColumn25.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn25.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn25.ValueMember = "eob_id"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "amps_edit_id"
        Me.DataGridViewTextBoxColumn58.HeaderText = "amps_edit_id"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        Me.DataGridViewTextBoxColumn58.ReadOnly = True
        Me.DataGridViewTextBoxColumn58.Visible = False
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn59.HeaderText = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        Me.DataGridViewTextBoxColumn59.Visible = False
        '
        'ctxASC
        '
        Me.ctxASC.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyASC})
        Me.ctxASC.Name = "ctxASC"
        Me.ctxASC.Size = New System.Drawing.Size(103, 26)
        '
        'CopyASC
        '
        Me.CopyASC.Name = "CopyASC"
        Me.CopyASC.Size = New System.Drawing.Size(102, 22)
        Me.CopyASC.Text = "Copy"
        '
        'bsEditAsc
        '
        Me.bsEditAsc.AllowNew = False
        Me.bsEditAsc.DataMember = "amps_edit"
        Me.bsEditAsc.DataSource = Me.dsAmps
        Me.bsEditAsc.Filter = "amps_edit_type_id = 2"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel13.Controls.Add(Me.Label21)
        Me.Panel13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel13.Location = New System.Drawing.Point(3, 3)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(596, 24)
        Me.Panel13.TabIndex = 2
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label21.Location = New System.Drawing.Point(4, 3)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(69, 15)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "ASC Edits"
        '
        'tabEsrdEdit
        '
        Me.tabEsrdEdit.Controls.Add(Me.TableLayoutPanel11)
        Me.tabEsrdEdit.Location = New System.Drawing.Point(4, 22)
        Me.tabEsrdEdit.Name = "tabEsrdEdit"
        Me.tabEsrdEdit.Size = New System.Drawing.Size(602, 430)
        Me.tabEsrdEdit.TabIndex = 10
        Me.tabEsrdEdit.Text = "ESRD"
        Me.tabEsrdEdit.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel11
        '
        Me.TableLayoutPanel11.ColumnCount = 1
        Me.TableLayoutPanel11.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Controls.Add(Me.dgEsrdEdit, 0, 1)
        Me.TableLayoutPanel11.Controls.Add(Me.Panel11, 0, 0)
        Me.TableLayoutPanel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel11.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel11.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel11.Name = "TableLayoutPanel11"
        Me.TableLayoutPanel11.RowCount = 2
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel11.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel11.Size = New System.Drawing.Size(602, 430)
        Me.TableLayoutPanel11.TabIndex = 2
        '
        'dgEsrdEdit
        '
        Me.dgEsrdEdit.AllowUserToAddRows = False
        Me.dgEsrdEdit.AllowUserToDeleteRows = False
        Me.dgEsrdEdit.AutoGenerateColumns = False
        Me.dgEsrdEdit.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgEsrdEdit.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgEsrdEdit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgEsrdEdit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewComboBoxColumn17, Me.DataGridViewComboBoxColumn18, Me.DataGridViewComboBoxColumn19, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49})
        Me.dgEsrdEdit.ContextMenuStrip = Me.ctxESRD
        Me.dgEsrdEdit.DataSource = Me.bsEditEsrd
        Me.dgEsrdEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgEsrdEdit.Location = New System.Drawing.Point(3, 33)
        Me.dgEsrdEdit.Name = "dgEsrdEdit"
        Me.dgEsrdEdit.RowHeadersVisible = False
        Me.dgEsrdEdit.Size = New System.Drawing.Size(596, 394)
        Me.dgEsrdEdit.TabIndex = 4
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "code_ud"
        Me.DataGridViewTextBoxColumn50.FillWeight = 24.97462!
        Me.DataGridViewTextBoxColumn50.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        Me.DataGridViewTextBoxColumn50.ReadOnly = True
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "descr"
        Me.DataGridViewTextBoxColumn51.HeaderText = "Descr"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        Me.DataGridViewTextBoxColumn51.ReadOnly = True
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "disposition"
        Me.DataGridViewTextBoxColumn52.HeaderText = "Disposition"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        Me.DataGridViewTextBoxColumn52.Visible = False
        '
        'DataGridViewComboBoxColumn17
        '
        Me.DataGridViewComboBoxColumn17.DataPropertyName = "action_id"
        Me.DataGridViewComboBoxColumn17.DataSource = Me.bsEditAction
        Me.DataGridViewComboBoxColumn17.DisplayMember = "amps_edit_action_ud"
        Me.DataGridViewComboBoxColumn17.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn17.HeaderText = "Action"
        Me.DataGridViewComboBoxColumn17.Name = "DataGridViewComboBoxColumn17"
        Me.DataGridViewComboBoxColumn17.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn17.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn17.ValueMember = "amps_edit_action_id"
        '
        'DataGridViewComboBoxColumn18
        '
        Me.DataGridViewComboBoxColumn18.DataPropertyName = "eob_1_id"
        Me.DataGridViewComboBoxColumn18.DataSource = Me.bsEob1
        Me.DataGridViewComboBoxColumn18.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn18.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn18.HeaderText = "Eob 1"
        Me.DataGridViewComboBoxColumn18.Name = "DataGridViewComboBoxColumn18"
        Me.DataGridViewComboBoxColumn18.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn18.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn18.ValueMember = "eob_id"
        '
        'DataGridViewComboBoxColumn19
        '
        Me.DataGridViewComboBoxColumn19.DataPropertyName = "eob_2_id"
        Me.DataGridViewComboBoxColumn19.DataSource = Me.bsEob2
        Me.DataGridViewComboBoxColumn19.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn19.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn19.HeaderText = "Eob 2"
        Me.DataGridViewComboBoxColumn19.Name = "DataGridViewComboBoxColumn19"
        Me.DataGridViewComboBoxColumn19.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn19.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn19.ValueMember = "eob_id"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "amps_edit_id"
        Me.DataGridViewTextBoxColumn48.HeaderText = "amps_edit_id"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        Me.DataGridViewTextBoxColumn48.Visible = False
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn49.HeaderText = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.Visible = False
        '
        'ctxESRD
        '
        Me.ctxESRD.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyESRD})
        Me.ctxESRD.Name = "ctxESRD"
        Me.ctxESRD.Size = New System.Drawing.Size(103, 26)
        '
        'CopyESRD
        '
        Me.CopyESRD.Name = "CopyESRD"
        Me.CopyESRD.Size = New System.Drawing.Size(102, 22)
        Me.CopyESRD.Text = "Copy"
        '
        'bsEditEsrd
        '
        Me.bsEditEsrd.AllowNew = False
        Me.bsEditEsrd.DataMember = "amps_edit"
        Me.bsEditEsrd.DataSource = Me.dsAmps
        Me.bsEditEsrd.Filter = "amps_edit_type_id = 8"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel11.Controls.Add(Me.Label19)
        Me.Panel11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel11.Location = New System.Drawing.Point(3, 3)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(596, 24)
        Me.Panel11.TabIndex = 2
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label19.Location = New System.Drawing.Point(4, 3)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(81, 15)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "ESRD Edits"
        '
        'tabHhaEdit
        '
        Me.tabHhaEdit.Controls.Add(Me.TableLayoutPanel12)
        Me.tabHhaEdit.Location = New System.Drawing.Point(4, 22)
        Me.tabHhaEdit.Name = "tabHhaEdit"
        Me.tabHhaEdit.Size = New System.Drawing.Size(602, 430)
        Me.tabHhaEdit.TabIndex = 11
        Me.tabHhaEdit.Text = "HHA"
        Me.tabHhaEdit.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel12
        '
        Me.TableLayoutPanel12.ColumnCount = 1
        Me.TableLayoutPanel12.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Controls.Add(Me.dgHhaEdit, 0, 1)
        Me.TableLayoutPanel12.Controls.Add(Me.Panel12, 0, 0)
        Me.TableLayoutPanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel12.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel12.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel12.Name = "TableLayoutPanel12"
        Me.TableLayoutPanel12.RowCount = 2
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel12.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel12.Size = New System.Drawing.Size(602, 430)
        Me.TableLayoutPanel12.TabIndex = 2
        '
        'dgHhaEdit
        '
        Me.dgHhaEdit.AllowUserToAddRows = False
        Me.dgHhaEdit.AllowUserToDeleteRows = False
        Me.dgHhaEdit.AutoGenerateColumns = False
        Me.dgHhaEdit.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgHhaEdit.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgHhaEdit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgHhaEdit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewComboBoxColumn20, Me.DataGridViewComboBoxColumn21, Me.DataGridViewComboBoxColumn22, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54})
        Me.dgHhaEdit.ContextMenuStrip = Me.ctxHHA
        Me.dgHhaEdit.DataSource = Me.bsEditHha
        Me.dgHhaEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgHhaEdit.Location = New System.Drawing.Point(3, 33)
        Me.dgHhaEdit.Name = "dgHhaEdit"
        Me.dgHhaEdit.RowHeadersVisible = False
        Me.dgHhaEdit.Size = New System.Drawing.Size(596, 394)
        Me.dgHhaEdit.TabIndex = 4
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "code_ud"
        Me.DataGridViewTextBoxColumn55.FillWeight = 24.97462!
        Me.DataGridViewTextBoxColumn55.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        Me.DataGridViewTextBoxColumn55.ReadOnly = True
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "descr"
        Me.DataGridViewTextBoxColumn56.HeaderText = "Descr"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        Me.DataGridViewTextBoxColumn56.ReadOnly = True
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "disposition"
        Me.DataGridViewTextBoxColumn57.HeaderText = "Disposition"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        Me.DataGridViewTextBoxColumn57.Visible = False
        '
        'DataGridViewComboBoxColumn20
        '
        Me.DataGridViewComboBoxColumn20.DataPropertyName = "action_id"
        Me.DataGridViewComboBoxColumn20.DataSource = Me.bsEditAction
        Me.DataGridViewComboBoxColumn20.DisplayMember = "amps_edit_action_ud"
        Me.DataGridViewComboBoxColumn20.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn20.HeaderText = "Action"
        Me.DataGridViewComboBoxColumn20.Name = "DataGridViewComboBoxColumn20"
        Me.DataGridViewComboBoxColumn20.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn20.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn20.ValueMember = "amps_edit_action_id"
        '
        'DataGridViewComboBoxColumn21
        '
        Me.DataGridViewComboBoxColumn21.DataPropertyName = "eob_1_id"
        Me.DataGridViewComboBoxColumn21.DataSource = Me.bsEob1
        Me.DataGridViewComboBoxColumn21.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn21.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn21.HeaderText = "Eob 1"
        Me.DataGridViewComboBoxColumn21.Name = "DataGridViewComboBoxColumn21"
        Me.DataGridViewComboBoxColumn21.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn21.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn21.ValueMember = "eob_id"
        '
        'DataGridViewComboBoxColumn22
        '
        Me.DataGridViewComboBoxColumn22.DataPropertyName = "eob_2_id"
        Me.DataGridViewComboBoxColumn22.DataSource = Me.bsEob2
        Me.DataGridViewComboBoxColumn22.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn22.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn22.HeaderText = "Eob 2"
        Me.DataGridViewComboBoxColumn22.Name = "DataGridViewComboBoxColumn22"
        Me.DataGridViewComboBoxColumn22.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn22.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn22.ValueMember = "eob_id"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "amps_edit_id"
        Me.DataGridViewTextBoxColumn53.HeaderText = "amps_edit_id"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        Me.DataGridViewTextBoxColumn53.ReadOnly = True
        Me.DataGridViewTextBoxColumn53.Visible = False
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn54.HeaderText = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        Me.DataGridViewTextBoxColumn54.Visible = False
        '
        'ctxHHA
        '
        Me.ctxHHA.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyHHA})
        Me.ctxHHA.Name = "ctxHHA"
        Me.ctxHHA.Size = New System.Drawing.Size(103, 26)
        '
        'CopyHHA
        '
        Me.CopyHHA.Name = "CopyHHA"
        Me.CopyHHA.Size = New System.Drawing.Size(102, 22)
        Me.CopyHHA.Text = "Copy"
        '
        'bsEditHha
        '
        Me.bsEditHha.AllowNew = False
        Me.bsEditHha.DataMember = "amps_edit"
        Me.bsEditHha.DataSource = Me.dsAmps
        Me.bsEditHha.Filter = "amps_edit_type_id = 9"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel12.Controls.Add(Me.Label20)
        Me.Panel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel12.Location = New System.Drawing.Point(3, 3)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(596, 24)
        Me.Panel12.TabIndex = 2
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label20.Location = New System.Drawing.Point(4, 3)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(71, 15)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "HHA Edits"
        '
        'tabDrgEdit
        '
        Me.tabDrgEdit.Controls.Add(Me.TableLayoutPanel6)
        Me.tabDrgEdit.Location = New System.Drawing.Point(4, 22)
        Me.tabDrgEdit.Name = "tabDrgEdit"
        Me.tabDrgEdit.Size = New System.Drawing.Size(602, 430)
        Me.tabDrgEdit.TabIndex = 2
        Me.tabDrgEdit.Text = "DRG"
        Me.tabDrgEdit.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel6
        '
        Me.TableLayoutPanel6.ColumnCount = 1
        Me.TableLayoutPanel6.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Controls.Add(Me.dgDrgEdit, 0, 1)
        Me.TableLayoutPanel6.Controls.Add(Me.Panel4, 0, 0)
        Me.TableLayoutPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel6.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel6.Name = "TableLayoutPanel6"
        Me.TableLayoutPanel6.RowCount = 2
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel6.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel6.Size = New System.Drawing.Size(602, 430)
        Me.TableLayoutPanel6.TabIndex = 1
        '
        'dgDrgEdit
        '
        Me.dgDrgEdit.AllowUserToAddRows = False
        Me.dgDrgEdit.AllowUserToDeleteRows = False
        Me.dgDrgEdit.AutoGenerateColumns = False
        Me.dgDrgEdit.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgDrgEdit.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgDrgEdit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgDrgEdit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn36, Me.ActionidDataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.dgDrgEdit.ContextMenuStrip = Me.ctxDRG
        Me.dgDrgEdit.DataSource = Me.bsEditDrg
        Me.dgDrgEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgDrgEdit.Location = New System.Drawing.Point(3, 33)
        Me.dgDrgEdit.Name = "dgDrgEdit"
        Me.dgDrgEdit.RowHeadersVisible = False
        Me.dgDrgEdit.Size = New System.Drawing.Size(596, 394)
        Me.dgDrgEdit.TabIndex = 4
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "code_ud"
        Me.DataGridViewTextBoxColumn33.FillWeight = 24.97462!
        Me.DataGridViewTextBoxColumn33.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        Me.DataGridViewTextBoxColumn33.ReadOnly = True
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "descr"
        Me.DataGridViewTextBoxColumn34.HeaderText = "Descr"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "disposition"
        Me.DataGridViewTextBoxColumn36.HeaderText = "Disposition"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.Visible = False
        '
        'ActionidDataGridViewTextBoxColumn2
        '
        Me.ActionidDataGridViewTextBoxColumn2.DataPropertyName = "action_id"
        Me.ActionidDataGridViewTextBoxColumn2.DataSource = Me.bsEditAction
        Me.ActionidDataGridViewTextBoxColumn2.DisplayMember = "amps_edit_action_ud"
        Me.ActionidDataGridViewTextBoxColumn2.FillWeight = 24.97462!
        Me.ActionidDataGridViewTextBoxColumn2.HeaderText = "Action"
        Me.ActionidDataGridViewTextBoxColumn2.Name = "ActionidDataGridViewTextBoxColumn2"
        Me.ActionidDataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ActionidDataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.ActionidDataGridViewTextBoxColumn2.ValueMember = "amps_edit_action_id"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "eob_1_id"
        Me.DataGridViewTextBoxColumn37.DataSource = Me.bsEob1
        Me.DataGridViewTextBoxColumn37.DisplayMember = "eob_ud"
        Me.DataGridViewTextBoxColumn37.FillWeight = 24.97462!
        Me.DataGridViewTextBoxColumn37.HeaderText = "Eob 1"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn37.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn37.ValueMember = "eob_id"
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "eob_2_id"
        Me.DataGridViewTextBoxColumn38.DataSource = Me.bsEob2
        Me.DataGridViewTextBoxColumn38.DisplayMember = "eob_ud"
        Me.DataGridViewTextBoxColumn38.FillWeight = 24.97462!
        Me.DataGridViewTextBoxColumn38.HeaderText = "Eob 2"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewTextBoxColumn38.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewTextBoxColumn38.ValueMember = "eob_id"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "amps_edit_id"
        Me.DataGridViewTextBoxColumn31.HeaderText = "amps_edit_id"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        Me.DataGridViewTextBoxColumn31.ReadOnly = True
        Me.DataGridViewTextBoxColumn31.Visible = False
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn32.HeaderText = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        Me.DataGridViewTextBoxColumn32.Visible = False
        '
        'ctxDRG
        '
        Me.ctxDRG.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyDRG})
        Me.ctxDRG.Name = "ctxDRG"
        Me.ctxDRG.Size = New System.Drawing.Size(103, 26)
        '
        'CopyDRG
        '
        Me.CopyDRG.Name = "CopyDRG"
        Me.CopyDRG.Size = New System.Drawing.Size(102, 22)
        Me.CopyDRG.Text = "Copy"
        '
        'bsEditDrg
        '
        Me.bsEditDrg.AllowNew = False
        Me.bsEditDrg.DataMember = "amps_edit"
        Me.bsEditDrg.DataSource = Me.dsAmps
        Me.bsEditDrg.Filter = "amps_edit_type_id = 3"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel4.Location = New System.Drawing.Point(3, 3)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(596, 24)
        Me.Panel4.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label4.Location = New System.Drawing.Point(4, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "DRG Edits"
        '
        'tabLtchEdit
        '
        Me.tabLtchEdit.Controls.Add(Me.TableLayoutPanel9)
        Me.tabLtchEdit.Location = New System.Drawing.Point(4, 22)
        Me.tabLtchEdit.Name = "tabLtchEdit"
        Me.tabLtchEdit.Size = New System.Drawing.Size(602, 430)
        Me.tabLtchEdit.TabIndex = 8
        Me.tabLtchEdit.Text = "LTCH"
        Me.tabLtchEdit.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel9
        '
        Me.TableLayoutPanel9.ColumnCount = 1
        Me.TableLayoutPanel9.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Controls.Add(Me.dgLtchEdit, 0, 1)
        Me.TableLayoutPanel9.Controls.Add(Me.Panel9, 0, 0)
        Me.TableLayoutPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel9.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel9.Name = "TableLayoutPanel9"
        Me.TableLayoutPanel9.RowCount = 2
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel9.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel9.Size = New System.Drawing.Size(602, 430)
        Me.TableLayoutPanel9.TabIndex = 2
        '
        'dgLtchEdit
        '
        Me.dgLtchEdit.AllowUserToAddRows = False
        Me.dgLtchEdit.AllowUserToDeleteRows = False
        Me.dgLtchEdit.AutoGenerateColumns = False
        Me.dgLtchEdit.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgLtchEdit.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgLtchEdit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgLtchEdit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewComboBoxColumn11, Me.DataGridViewComboBoxColumn12, Me.DataGridViewComboBoxColumn13, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn39})
        Me.dgLtchEdit.ContextMenuStrip = Me.ctxLTCH
        Me.dgLtchEdit.DataSource = Me.bsEditLtch
        Me.dgLtchEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgLtchEdit.Location = New System.Drawing.Point(3, 33)
        Me.dgLtchEdit.Name = "dgLtchEdit"
        Me.dgLtchEdit.RowHeadersVisible = False
        Me.dgLtchEdit.Size = New System.Drawing.Size(596, 394)
        Me.dgLtchEdit.TabIndex = 4
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "code_ud"
        Me.DataGridViewTextBoxColumn40.FillWeight = 24.97462!
        Me.DataGridViewTextBoxColumn40.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "descr"
        Me.DataGridViewTextBoxColumn41.HeaderText = "Descr"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "disposition"
        Me.DataGridViewTextBoxColumn42.HeaderText = "Disposition"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.Visible = False
        '
        'DataGridViewComboBoxColumn11
        '
        Me.DataGridViewComboBoxColumn11.DataPropertyName = "action_id"
        Me.DataGridViewComboBoxColumn11.DataSource = Me.bsEditAction
        Me.DataGridViewComboBoxColumn11.DisplayMember = "amps_edit_action_ud"
        Me.DataGridViewComboBoxColumn11.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn11.HeaderText = "Action"
        Me.DataGridViewComboBoxColumn11.Name = "DataGridViewComboBoxColumn11"
        Me.DataGridViewComboBoxColumn11.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn11.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn11.ValueMember = "amps_edit_action_id"
        '
        'DataGridViewComboBoxColumn12
        '
        Me.DataGridViewComboBoxColumn12.DataPropertyName = "eob_1_id"
        Me.DataGridViewComboBoxColumn12.DataSource = Me.bsEob1
        Me.DataGridViewComboBoxColumn12.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn12.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn12.HeaderText = "Eob 1"
        Me.DataGridViewComboBoxColumn12.Name = "DataGridViewComboBoxColumn12"
        Me.DataGridViewComboBoxColumn12.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn12.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn12.ValueMember = "eob_id"
        '
        'DataGridViewComboBoxColumn13
        '
        Me.DataGridViewComboBoxColumn13.DataPropertyName = "eob_2_id"
        Me.DataGridViewComboBoxColumn13.DataSource = Me.bsEob2
        Me.DataGridViewComboBoxColumn13.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn13.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn13.HeaderText = "Eob 2"
        Me.DataGridViewComboBoxColumn13.Name = "DataGridViewComboBoxColumn13"
        Me.DataGridViewComboBoxColumn13.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn13.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn13.ValueMember = "eob_id"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "amps_edit_id"
        Me.DataGridViewTextBoxColumn26.HeaderText = "amps_edit_id"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        Me.DataGridViewTextBoxColumn26.Visible = False
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn39.HeaderText = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.Visible = False
        '
        'ctxLTCH
        '
        Me.ctxLTCH.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyLTCH})
        Me.ctxLTCH.Name = "ctxLTCH"
        Me.ctxLTCH.Size = New System.Drawing.Size(103, 26)
        '
        'CopyLTCH
        '
        Me.CopyLTCH.Name = "CopyLTCH"
        Me.CopyLTCH.Size = New System.Drawing.Size(102, 22)
        Me.CopyLTCH.Text = "Copy"
        '
        'bsEditLtch
        '
        Me.bsEditLtch.AllowNew = False
        Me.bsEditLtch.DataMember = "amps_edit"
        Me.bsEditLtch.DataSource = Me.dsAmps
        Me.bsEditLtch.Filter = "amps_edit_type_id = 6"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel9.Controls.Add(Me.Label17)
        Me.Panel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel9.Location = New System.Drawing.Point(3, 3)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(596, 24)
        Me.Panel9.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label17.Location = New System.Drawing.Point(4, 3)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 15)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "LTCH Edits"
        '
        'tabPsychEdit
        '
        Me.tabPsychEdit.Controls.Add(Me.TableLayoutPanel5)
        Me.tabPsychEdit.Location = New System.Drawing.Point(4, 22)
        Me.tabPsychEdit.Name = "tabPsychEdit"
        Me.tabPsychEdit.Size = New System.Drawing.Size(602, 430)
        Me.tabPsychEdit.TabIndex = 5
        Me.tabPsychEdit.Text = "Psych"
        Me.tabPsychEdit.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel5
        '
        Me.TableLayoutPanel5.ColumnCount = 1
        Me.TableLayoutPanel5.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Controls.Add(Me.dgPsychEdit, 0, 1)
        Me.TableLayoutPanel5.Controls.Add(Me.Panel6, 0, 0)
        Me.TableLayoutPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel5.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel5.Name = "TableLayoutPanel5"
        Me.TableLayoutPanel5.RowCount = 2
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel5.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel5.Size = New System.Drawing.Size(602, 430)
        Me.TableLayoutPanel5.TabIndex = 0
        '
        'dgPsychEdit
        '
        Me.dgPsychEdit.AllowUserToAddRows = False
        Me.dgPsychEdit.AllowUserToDeleteRows = False
        Me.dgPsychEdit.AutoGenerateColumns = False
        Me.dgPsychEdit.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgPsychEdit.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgPsychEdit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPsychEdit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewComboBoxColumn1, Me.DataGridViewComboBoxColumn4, Me.DataGridViewComboBoxColumn7, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn23})
        Me.dgPsychEdit.ContextMenuStrip = Me.ctxPsych
        Me.dgPsychEdit.DataSource = Me.bsEditPsych
        Me.dgPsychEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgPsychEdit.Location = New System.Drawing.Point(3, 33)
        Me.dgPsychEdit.Name = "dgPsychEdit"
        Me.dgPsychEdit.RowHeadersVisible = False
        Me.dgPsychEdit.Size = New System.Drawing.Size(596, 394)
        Me.dgPsychEdit.TabIndex = 0
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "code_ud"
        Me.DataGridViewTextBoxColumn24.FillWeight = 31.53435!
        Me.DataGridViewTextBoxColumn24.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        Me.DataGridViewTextBoxColumn24.ReadOnly = True
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "descr"
        Me.DataGridViewTextBoxColumn25.HeaderText = "Descr"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        Me.DataGridViewTextBoxColumn25.ReadOnly = True
        '
        'DataGridViewComboBoxColumn1
        '
        Me.DataGridViewComboBoxColumn1.DataPropertyName = "action_id"
        Me.DataGridViewComboBoxColumn1.DataSource = Me.bsEditAction
        Me.DataGridViewComboBoxColumn1.DisplayMember = "amps_edit_action_ud"
        Me.DataGridViewComboBoxColumn1.FillWeight = 31.53435!
        Me.DataGridViewComboBoxColumn1.HeaderText = "Action"
        Me.DataGridViewComboBoxColumn1.Name = "DataGridViewComboBoxColumn1"
        Me.DataGridViewComboBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn1.ValueMember = "amps_edit_action_id"
        '
        'DataGridViewComboBoxColumn4
        '
        Me.DataGridViewComboBoxColumn4.DataPropertyName = "eob_1_id"
        Me.DataGridViewComboBoxColumn4.DataSource = Me.bsEob1
        Me.DataGridViewComboBoxColumn4.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn4.FillWeight = 31.53435!
        Me.DataGridViewComboBoxColumn4.HeaderText = "Eob 1"
        Me.DataGridViewComboBoxColumn4.Name = "DataGridViewComboBoxColumn4"
        Me.DataGridViewComboBoxColumn4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn4.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn4.ValueMember = "eob_id"
        '
        'DataGridViewComboBoxColumn7
        '
        Me.DataGridViewComboBoxColumn7.DataPropertyName = "eob_2_id"
        Me.DataGridViewComboBoxColumn7.DataSource = Me.bsEob2
        Me.DataGridViewComboBoxColumn7.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn7.FillWeight = 31.53435!
        Me.DataGridViewComboBoxColumn7.HeaderText = "Eob 2"
        Me.DataGridViewComboBoxColumn7.Name = "DataGridViewComboBoxColumn7"
        Me.DataGridViewComboBoxColumn7.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn7.ValueMember = "eob_id"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "amps_edit_id"
        Me.DataGridViewTextBoxColumn19.HeaderText = "amps_edit_id"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        Me.DataGridViewTextBoxColumn19.Visible = False
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn23.HeaderText = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        Me.DataGridViewTextBoxColumn23.ReadOnly = True
        Me.DataGridViewTextBoxColumn23.Visible = False
        '
        'ctxPsych
        '
        Me.ctxPsych.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyPsych})
        Me.ctxPsych.Name = "ctxPsych"
        Me.ctxPsych.Size = New System.Drawing.Size(103, 26)
        '
        'CopyPsych
        '
        Me.CopyPsych.Name = "CopyPsych"
        Me.CopyPsych.Size = New System.Drawing.Size(102, 22)
        Me.CopyPsych.Text = "Copy"
        '
        'bsEditPsych
        '
        Me.bsEditPsych.AllowNew = False
        Me.bsEditPsych.DataMember = "amps_edit"
        Me.bsEditPsych.DataSource = Me.dsAmps
        Me.bsEditPsych.Filter = "amps_edit_type_id = 4"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel6.Controls.Add(Me.Label13)
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(596, 24)
        Me.Panel6.TabIndex = 2
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.Location = New System.Drawing.Point(4, 3)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(80, 15)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Psych Edits"
        '
        'tabRehabEdit
        '
        Me.tabRehabEdit.Controls.Add(Me.TableLayoutPanel7)
        Me.tabRehabEdit.Location = New System.Drawing.Point(4, 22)
        Me.tabRehabEdit.Name = "tabRehabEdit"
        Me.tabRehabEdit.Size = New System.Drawing.Size(602, 430)
        Me.tabRehabEdit.TabIndex = 6
        Me.tabRehabEdit.Text = "Rehab"
        Me.tabRehabEdit.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel7
        '
        Me.TableLayoutPanel7.ColumnCount = 1
        Me.TableLayoutPanel7.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Controls.Add(Me.dgRehabEdit, 0, 1)
        Me.TableLayoutPanel7.Controls.Add(Me.Panel7, 0, 0)
        Me.TableLayoutPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel7.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel7.Name = "TableLayoutPanel7"
        Me.TableLayoutPanel7.RowCount = 2
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel7.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel7.Size = New System.Drawing.Size(602, 430)
        Me.TableLayoutPanel7.TabIndex = 0
        '
        'dgRehabEdit
        '
        Me.dgRehabEdit.AllowUserToAddRows = False
        Me.dgRehabEdit.AllowUserToDeleteRows = False
        Me.dgRehabEdit.AutoGenerateColumns = False
        Me.dgRehabEdit.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgRehabEdit.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgRehabEdit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgRehabEdit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewComboBoxColumn8, Me.DataGridViewComboBoxColumn9, Me.DataGridViewComboBoxColumn10, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28})
        Me.dgRehabEdit.ContextMenuStrip = Me.ctxRehab
        Me.dgRehabEdit.DataSource = Me.bsEditRehab
        Me.dgRehabEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgRehabEdit.Location = New System.Drawing.Point(3, 33)
        Me.dgRehabEdit.Name = "dgRehabEdit"
        Me.dgRehabEdit.RowHeadersVisible = False
        Me.dgRehabEdit.Size = New System.Drawing.Size(596, 394)
        Me.dgRehabEdit.TabIndex = 0
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "code_ud"
        Me.DataGridViewTextBoxColumn29.FillWeight = 31.53435!
        Me.DataGridViewTextBoxColumn29.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        Me.DataGridViewTextBoxColumn29.ReadOnly = True
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "descr"
        Me.DataGridViewTextBoxColumn30.HeaderText = "Descr"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        Me.DataGridViewTextBoxColumn30.ReadOnly = True
        '
        'DataGridViewComboBoxColumn8
        '
        Me.DataGridViewComboBoxColumn8.DataPropertyName = "action_id"
        Me.DataGridViewComboBoxColumn8.DataSource = Me.bsEditAction
        Me.DataGridViewComboBoxColumn8.DisplayMember = "amps_edit_action_ud"
        Me.DataGridViewComboBoxColumn8.FillWeight = 31.53435!
        Me.DataGridViewComboBoxColumn8.HeaderText = "Action"
        Me.DataGridViewComboBoxColumn8.Name = "DataGridViewComboBoxColumn8"
        Me.DataGridViewComboBoxColumn8.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn8.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn8.ValueMember = "amps_edit_action_id"
        '
        'DataGridViewComboBoxColumn9
        '
        Me.DataGridViewComboBoxColumn9.DataPropertyName = "eob_1_id"
        Me.DataGridViewComboBoxColumn9.DataSource = Me.bsEob1
        Me.DataGridViewComboBoxColumn9.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn9.FillWeight = 31.53435!
        Me.DataGridViewComboBoxColumn9.HeaderText = "Eob 1"
        Me.DataGridViewComboBoxColumn9.Name = "DataGridViewComboBoxColumn9"
        Me.DataGridViewComboBoxColumn9.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn9.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn9.ValueMember = "eob_id"
        '
        'DataGridViewComboBoxColumn10
        '
        Me.DataGridViewComboBoxColumn10.DataPropertyName = "eob_2_id"
        Me.DataGridViewComboBoxColumn10.DataSource = Me.bsEob2
        Me.DataGridViewComboBoxColumn10.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn10.FillWeight = 31.53435!
        Me.DataGridViewComboBoxColumn10.HeaderText = "Eob 2"
        Me.DataGridViewComboBoxColumn10.Name = "DataGridViewComboBoxColumn10"
        Me.DataGridViewComboBoxColumn10.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn10.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn10.ValueMember = "eob_id"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "amps_edit_id"
        Me.DataGridViewTextBoxColumn27.HeaderText = "amps_edit_id"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        Me.DataGridViewTextBoxColumn27.ReadOnly = True
        Me.DataGridViewTextBoxColumn27.Visible = False
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn28.HeaderText = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        Me.DataGridViewTextBoxColumn28.ReadOnly = True
        Me.DataGridViewTextBoxColumn28.Visible = False
        '
        'ctxRehab
        '
        Me.ctxRehab.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyRehab})
        Me.ctxRehab.Name = "ctxRehab"
        Me.ctxRehab.Size = New System.Drawing.Size(103, 26)
        '
        'CopyRehab
        '
        Me.CopyRehab.Name = "CopyRehab"
        Me.CopyRehab.Size = New System.Drawing.Size(102, 22)
        Me.CopyRehab.Text = "Copy"
        '
        'bsEditRehab
        '
        Me.bsEditRehab.AllowNew = False
        Me.bsEditRehab.DataMember = "amps_edit"
        Me.bsEditRehab.DataSource = Me.dsAmps
        Me.bsEditRehab.Filter = "amps_edit_type_id = 5"
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel7.Controls.Add(Me.Label15)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel7.Location = New System.Drawing.Point(3, 3)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(596, 24)
        Me.Panel7.TabIndex = 2
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(4, 3)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 15)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "Rehab Edits"
        '
        'tabSnfEdit
        '
        Me.tabSnfEdit.Controls.Add(Me.TableLayoutPanel10)
        Me.tabSnfEdit.Location = New System.Drawing.Point(4, 22)
        Me.tabSnfEdit.Name = "tabSnfEdit"
        Me.tabSnfEdit.Size = New System.Drawing.Size(602, 430)
        Me.tabSnfEdit.TabIndex = 9
        Me.tabSnfEdit.Text = "SNF"
        Me.tabSnfEdit.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel10
        '
        Me.TableLayoutPanel10.ColumnCount = 1
        Me.TableLayoutPanel10.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Controls.Add(Me.dgSnfEdit, 0, 1)
        Me.TableLayoutPanel10.Controls.Add(Me.Panel10, 0, 0)
        Me.TableLayoutPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel10.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel10.Name = "TableLayoutPanel10"
        Me.TableLayoutPanel10.RowCount = 2
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel10.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel10.Size = New System.Drawing.Size(602, 430)
        Me.TableLayoutPanel10.TabIndex = 2
        '
        'dgSnfEdit
        '
        Me.dgSnfEdit.AllowUserToAddRows = False
        Me.dgSnfEdit.AllowUserToDeleteRows = False
        Me.dgSnfEdit.AutoGenerateColumns = False
        Me.dgSnfEdit.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgSnfEdit.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.dgSnfEdit.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSnfEdit.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewComboBoxColumn14, Me.DataGridViewComboBoxColumn15, Me.DataGridViewComboBoxColumn16, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44})
        Me.dgSnfEdit.ContextMenuStrip = Me.ctxSNF
        Me.dgSnfEdit.DataSource = Me.bsEditSnf
        Me.dgSnfEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgSnfEdit.Location = New System.Drawing.Point(3, 33)
        Me.dgSnfEdit.Name = "dgSnfEdit"
        Me.dgSnfEdit.RowHeadersVisible = False
        Me.dgSnfEdit.Size = New System.Drawing.Size(596, 394)
        Me.dgSnfEdit.TabIndex = 4
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "code_ud"
        Me.DataGridViewTextBoxColumn45.FillWeight = 24.97462!
        Me.DataGridViewTextBoxColumn45.HeaderText = "Code"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        Me.DataGridViewTextBoxColumn45.ReadOnly = True
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "descr"
        Me.DataGridViewTextBoxColumn46.HeaderText = "Descr"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "disposition"
        Me.DataGridViewTextBoxColumn47.HeaderText = "Disposition"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.Visible = False
        '
        'DataGridViewComboBoxColumn14
        '
        Me.DataGridViewComboBoxColumn14.DataPropertyName = "action_id"
        Me.DataGridViewComboBoxColumn14.DataSource = Me.bsEditAction
        Me.DataGridViewComboBoxColumn14.DisplayMember = "amps_edit_action_ud"
        Me.DataGridViewComboBoxColumn14.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn14.HeaderText = "Action"
        Me.DataGridViewComboBoxColumn14.Name = "DataGridViewComboBoxColumn14"
        Me.DataGridViewComboBoxColumn14.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn14.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn14.ValueMember = "amps_edit_action_id"
        '
        'DataGridViewComboBoxColumn15
        '
        Me.DataGridViewComboBoxColumn15.DataPropertyName = "eob_1_id"
        Me.DataGridViewComboBoxColumn15.DataSource = Me.bsEob1
        Me.DataGridViewComboBoxColumn15.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn15.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn15.HeaderText = "Eob 1"
        Me.DataGridViewComboBoxColumn15.Name = "DataGridViewComboBoxColumn15"
        Me.DataGridViewComboBoxColumn15.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn15.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn15.ValueMember = "eob_id"
        '
        'DataGridViewComboBoxColumn16
        '
        Me.DataGridViewComboBoxColumn16.DataPropertyName = "eob_2_id"
        Me.DataGridViewComboBoxColumn16.DataSource = Me.bsEob2
        Me.DataGridViewComboBoxColumn16.DisplayMember = "eob_ud"
        Me.DataGridViewComboBoxColumn16.FillWeight = 24.97462!
        Me.DataGridViewComboBoxColumn16.HeaderText = "Eob 2"
        Me.DataGridViewComboBoxColumn16.Name = "DataGridViewComboBoxColumn16"
        Me.DataGridViewComboBoxColumn16.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewComboBoxColumn16.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewComboBoxColumn16.ValueMember = "eob_id"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "amps_edit_id"
        Me.DataGridViewTextBoxColumn43.HeaderText = "amps_edit_id"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        Me.DataGridViewTextBoxColumn43.Visible = False
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn44.HeaderText = "amps_edit_type_id"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.Visible = False
        '
        'ctxSNF
        '
        Me.ctxSNF.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopySNF})
        Me.ctxSNF.Name = "ctxSNF"
        Me.ctxSNF.Size = New System.Drawing.Size(103, 26)
        '
        'CopySNF
        '
        Me.CopySNF.Name = "CopySNF"
        Me.CopySNF.Size = New System.Drawing.Size(102, 22)
        Me.CopySNF.Text = "Copy"
        '
        'bsEditSnf
        '
        Me.bsEditSnf.AllowNew = False
        Me.bsEditSnf.DataMember = "amps_edit"
        Me.bsEditSnf.DataSource = Me.dsAmps
        Me.bsEditSnf.Filter = "amps_edit_type_id = 7"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel10.Controls.Add(Me.Label18)
        Me.Panel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel10.Location = New System.Drawing.Point(3, 3)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(596, 24)
        Me.Panel10.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label18.Location = New System.Drawing.Point(4, 3)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(70, 15)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "SNF Edits"
        '
        'tabContracts
        '
        Me.tabContracts.Controls.Add(Me.TableLayoutPanel1)
        Me.tabContracts.Location = New System.Drawing.Point(4, 22)
        Me.tabContracts.Name = "tabContracts"
        Me.tabContracts.Size = New System.Drawing.Size(616, 462)
        Me.tabContracts.TabIndex = 5
        Me.tabContracts.Text = "Contracts"
        Me.tabContracts.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.dgContract, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Panel3, 0, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(616, 462)
        Me.TableLayoutPanel1.TabIndex = 1
        '
        'dgContract
        '
        Me.dgContract.AllowUserToAddRows = False
        Me.dgContract.AllowUserToDeleteRows = False
        Me.dgContract.AutoGenerateColumns = False
        Me.dgContract.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.dgContract.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgContract.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ContractudDataGridViewTextBoxColumn, Me.UseallowedamountDataGridViewCheckBoxColumn, Me.UseinpatientpricingDataGridViewCheckBoxColumn, Me.UseoutpatientpricingDataGridViewCheckBoxColumn, Me.ContractidDataGridViewTextBoxColumn})
        Me.dgContract.DataSource = Me.bs_contract
        Me.dgContract.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgContract.Location = New System.Drawing.Point(3, 33)
        Me.dgContract.Name = "dgContract"
        Me.dgContract.Size = New System.Drawing.Size(610, 426)
        Me.dgContract.TabIndex = 0
        '
        'ContractudDataGridViewTextBoxColumn
        '
        Me.ContractudDataGridViewTextBoxColumn.DataPropertyName = "contract_ud"
        Me.ContractudDataGridViewTextBoxColumn.HeaderText = "Contract"
        Me.ContractudDataGridViewTextBoxColumn.Name = "ContractudDataGridViewTextBoxColumn"
        Me.ContractudDataGridViewTextBoxColumn.ReadOnly = True
        '
        'UseallowedamountDataGridViewCheckBoxColumn
        '
        Me.UseallowedamountDataGridViewCheckBoxColumn.DataPropertyName = "use_allowed_amount"
        Me.UseallowedamountDataGridViewCheckBoxColumn.HeaderText = "Use Allowed Amount"
        Me.UseallowedamountDataGridViewCheckBoxColumn.Name = "UseallowedamountDataGridViewCheckBoxColumn"
        Me.UseallowedamountDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'UseinpatientpricingDataGridViewCheckBoxColumn
        '
        Me.UseinpatientpricingDataGridViewCheckBoxColumn.DataPropertyName = "use_inpatient_pricing"
        Me.UseinpatientpricingDataGridViewCheckBoxColumn.HeaderText = "Use Inpatient Pricing"
        Me.UseinpatientpricingDataGridViewCheckBoxColumn.Name = "UseinpatientpricingDataGridViewCheckBoxColumn"
        Me.UseinpatientpricingDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'UseoutpatientpricingDataGridViewCheckBoxColumn
        '
        Me.UseoutpatientpricingDataGridViewCheckBoxColumn.DataPropertyName = "use_outpatient_pricing"
        Me.UseoutpatientpricingDataGridViewCheckBoxColumn.HeaderText = "Use Outpatient Pricing"
        Me.UseoutpatientpricingDataGridViewCheckBoxColumn.Name = "UseoutpatientpricingDataGridViewCheckBoxColumn"
        Me.UseoutpatientpricingDataGridViewCheckBoxColumn.ReadOnly = True
        '
        'ContractidDataGridViewTextBoxColumn
        '
        Me.ContractidDataGridViewTextBoxColumn.DataPropertyName = "contract_id"
        Me.ContractidDataGridViewTextBoxColumn.HeaderText = "contract_id"
        Me.ContractidDataGridViewTextBoxColumn.Name = "ContractidDataGridViewTextBoxColumn"
        Me.ContractidDataGridViewTextBoxColumn.ReadOnly = True
        Me.ContractidDataGridViewTextBoxColumn.Visible = False
        '
        'bs_contract
        '
        Me.bs_contract.DataMember = "contract"
        Me.bs_contract.DataSource = Me.dsAmps
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(3, 3)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(610, 24)
        Me.Panel3.TabIndex = 2
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(4, 3)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(174, 15)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "PCM Contracts (read only)"
        '
        'tabCheck
        '
        Me.tabCheck.Controls.Add(Me.TableLayoutPanel3)
        Me.tabCheck.Location = New System.Drawing.Point(4, 22)
        Me.tabCheck.Name = "tabCheck"
        Me.tabCheck.Size = New System.Drawing.Size(616, 462)
        Me.tabCheck.TabIndex = 6
        Me.tabCheck.Text = "Check"
        Me.tabCheck.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.Panel5, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.gridCheck, 0, 1)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 2
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(616, 462)
        Me.TableLayoutPanel3.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel5.Controls.Add(Me.Label14)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel5.Location = New System.Drawing.Point(3, 3)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(610, 24)
        Me.Panel5.TabIndex = 2
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(4, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(121, 15)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "AMP$.PCM Check"
        '
        'gridCheck
        '
        Me.gridCheck.AllowUserToAddRows = False
        Me.gridCheck.AllowUserToDeleteRows = False
        Me.gridCheck.AllowUserToResizeRows = False
        Me.gridCheck.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.gridCheck.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridCheck.ContextMenuStrip = Me.ctxCheck
        Me.gridCheck.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridCheck.Location = New System.Drawing.Point(3, 33)
        Me.gridCheck.Name = "gridCheck"
        Me.gridCheck.ReadOnly = True
        Me.gridCheck.RowHeadersVisible = False
        Me.gridCheck.Size = New System.Drawing.Size(610, 426)
        Me.gridCheck.TabIndex = 3
        '
        'ctxCheck
        '
        Me.ctxCheck.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem})
        Me.ctxCheck.Name = "ctxMenu"
        Me.ctxCheck.Size = New System.Drawing.Size(103, 26)
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(102, 22)
        Me.CopyToolStripMenuItem.Text = "Copy"
        '
        'tabLog
        '
        Me.tabLog.Controls.Add(Me.TableLayoutPanel8)
        Me.tabLog.Location = New System.Drawing.Point(4, 22)
        Me.tabLog.Name = "tabLog"
        Me.tabLog.Size = New System.Drawing.Size(616, 462)
        Me.tabLog.TabIndex = 7
        Me.tabLog.Text = "Log"
        Me.tabLog.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel8
        '
        Me.TableLayoutPanel8.ColumnCount = 1
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel8.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel8.Controls.Add(Me.Panel8, 0, 0)
        Me.TableLayoutPanel8.Controls.Add(Me.dgLog, 0, 1)
        Me.TableLayoutPanel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel8.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel8.Name = "TableLayoutPanel8"
        Me.TableLayoutPanel8.RowCount = 2
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel8.Size = New System.Drawing.Size(616, 462)
        Me.TableLayoutPanel8.TabIndex = 1
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel8.Controls.Add(Me.Label16)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel8.Location = New System.Drawing.Point(3, 3)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(610, 24)
        Me.Panel8.TabIndex = 2
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(4, 3)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(106, 15)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "AMP$.PCM Log"
        '
        'dgLog
        '
        Me.dgLog.AllowUserToAddRows = False
        Me.dgLog.AllowUserToDeleteRows = False
        Me.dgLog.AllowUserToResizeRows = False
        Me.dgLog.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        Me.dgLog.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgLog.ContextMenuStrip = Me.ctxLog
        Me.dgLog.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgLog.Location = New System.Drawing.Point(3, 33)
        Me.dgLog.Name = "dgLog"
        Me.dgLog.ReadOnly = True
        Me.dgLog.RowHeadersVisible = False
        Me.dgLog.Size = New System.Drawing.Size(610, 426)
        Me.dgLog.TabIndex = 3
        '
        'ctxLog
        '
        Me.ctxLog.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyToolStripMenuItem1})
        Me.ctxLog.Name = "ctxLog"
        Me.ctxLog.Size = New System.Drawing.Size(103, 26)
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(102, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'tabTest
        '
        Me.tabTest.Controls.Add(Me.TableLayoutPanel14)
        Me.tabTest.Location = New System.Drawing.Point(4, 22)
        Me.tabTest.Name = "tabTest"
        Me.tabTest.Size = New System.Drawing.Size(616, 462)
        Me.tabTest.TabIndex = 9
        Me.tabTest.Text = "Test"
        Me.tabTest.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel14
        '
        Me.TableLayoutPanel14.ColumnCount = 3
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel14.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel14.Controls.Add(Me.Panel14, 0, 0)
        Me.TableLayoutPanel14.Controls.Add(Me.txtReturnXml, 0, 3)
        Me.TableLayoutPanel14.Controls.Add(Me.btnTest, 0, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.txtTestXml, 0, 2)
        Me.TableLayoutPanel14.Controls.Add(Me.txtTestClaimUd, 2, 1)
        Me.TableLayoutPanel14.Controls.Add(Me.Label23, 1, 1)
        Me.TableLayoutPanel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel14.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel14.Name = "TableLayoutPanel14"
        Me.TableLayoutPanel14.RowCount = 4
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel14.Size = New System.Drawing.Size(616, 462)
        Me.TableLayoutPanel14.TabIndex = 2
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.TableLayoutPanel14.SetColumnSpan(Me.Panel14, 3)
        Me.Panel14.Controls.Add(Me.Label22)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(3, 3)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(610, 24)
        Me.Panel14.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label22.Location = New System.Drawing.Point(4, 3)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(109, 15)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "AMP$.PCM Test"
        '
        'txtReturnXml
        '
        Me.TableLayoutPanel14.SetColumnSpan(Me.txtReturnXml, 3)
        Me.txtReturnXml.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtReturnXml.Location = New System.Drawing.Point(3, 262)
        Me.txtReturnXml.Multiline = True
        Me.txtReturnXml.Name = "txtReturnXml"
        Me.txtReturnXml.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtReturnXml.Size = New System.Drawing.Size(610, 197)
        Me.txtReturnXml.TabIndex = 5
        '
        'btnTest
        '
        Me.btnTest.Location = New System.Drawing.Point(3, 33)
        Me.btnTest.Name = "btnTest"
        Me.btnTest.Size = New System.Drawing.Size(100, 21)
        Me.btnTest.TabIndex = 3
        Me.btnTest.Text = "Test"
        Me.btnTest.UseVisualStyleBackColor = True
        '
        'txtTestXml
        '
        Me.TableLayoutPanel14.SetColumnSpan(Me.txtTestXml, 3)
        Me.txtTestXml.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTestXml.Location = New System.Drawing.Point(3, 60)
        Me.txtTestXml.Multiline = True
        Me.txtTestXml.Name = "txtTestXml"
        Me.txtTestXml.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtTestXml.Size = New System.Drawing.Size(610, 196)
        Me.txtTestXml.TabIndex = 4
        '
        'txtTestClaimUd
        '
        Me.txtTestClaimUd.Location = New System.Drawing.Point(159, 33)
        Me.txtTestClaimUd.Name = "txtTestClaimUd"
        Me.txtTestClaimUd.Size = New System.Drawing.Size(155, 20)
        Me.txtTestClaimUd.TabIndex = 7
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(109, 30)
        Me.Label23.Name = "Label23"
        Me.Label23.Padding = New System.Windows.Forms.Padding(0, 6, 0, 0)
        Me.Label23.Size = New System.Drawing.Size(44, 19)
        Me.Label23.TabIndex = 8
        Me.Label23.Text = "Claim Id"
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.DataGrid = Nothing
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        '
        'MainMenu
        '
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.HelpToolStripMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Padding = New System.Windows.Forms.Padding(5, 2, 18, 2)
        Me.MainMenu.Size = New System.Drawing.Size(624, 24)
        Me.MainMenu.TabIndex = 75
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuConnect, Me.ToolStripMenuItem2, Me.menuSave, Me.ToolStripMenuItem4, Me.ExportToolStripMenuItem, Me.ImportToolStripMenuItem, Me.ToolStripMenuItem3, Me.menuExit})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(37, 20)
        Me.ToolStripMenuItem1.Text = "&File"
        '
        'menuConnect
        '
        Me.menuConnect.Name = "menuConnect"
        Me.menuConnect.Size = New System.Drawing.Size(138, 22)
        Me.menuConnect.Text = "&Connect"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(135, 6)
        '
        'menuSave
        '
        Me.menuSave.Name = "menuSave"
        Me.menuSave.ShortcutKeyDisplayString = "Ctrl+S"
        Me.menuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.menuSave.Size = New System.Drawing.Size(138, 22)
        Me.menuSave.Text = "&Save"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(135, 6)
        '
        'ExportToolStripMenuItem
        '
        Me.ExportToolStripMenuItem.Name = "ExportToolStripMenuItem"
        Me.ExportToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ExportToolStripMenuItem.Text = "&Export"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.ImportToolStripMenuItem.Text = "&Import"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(135, 6)
        '
        'menuExit
        '
        Me.menuExit.Name = "menuExit"
        Me.menuExit.Size = New System.Drawing.Size(138, 22)
        Me.menuExit.Text = "E&xit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.menuGalnoRioDoc, Me.menuAbout, Me.menuDebug})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'menuGalnoRioDoc
        '
        Me.menuGalnoRioDoc.Name = "menuGalnoRioDoc"
        Me.menuGalnoRioDoc.Size = New System.Drawing.Size(157, 22)
        Me.menuGalnoRioDoc.Text = "&Documentation"
        '
        'menuAbout
        '
        Me.menuAbout.Name = "menuAbout"
        Me.menuAbout.Size = New System.Drawing.Size(157, 22)
        Me.menuAbout.Text = "&About..."
        '
        'menuDebug
        '
        Me.menuDebug.Name = "menuDebug"
        Me.menuDebug.Size = New System.Drawing.Size(157, 22)
        Me.menuDebug.Text = "Debu&g"
        '
        'Ta_amps_edit
        '
        Me.Ta_amps_edit.ClearBeforeFill = True
        '
        'Ta_amps_edit_action
        '
        Me.Ta_amps_edit_action.ClearBeforeFill = True
        '
        'Ta_eob1
        '
        Me.Ta_eob1.ClearBeforeFill = True
        '
        'Ta_eob2
        '
        Me.Ta_eob2.ClearBeforeFill = True
        '
        'Ta_amps_option
        '
        Me.Ta_amps_option.ClearBeforeFill = True
        '
        'Ta_note_category
        '
        Me.Ta_note_category.ClearBeforeFill = True
        '
        'Ta_note_subject
        '
        Me.Ta_note_subject.ClearBeforeFill = True
        '
        'Ta_note_owner
        '
        Me.Ta_note_owner.ClearBeforeFill = True
        '
        'Ta_note_status
        '
        Me.Ta_note_status.ClearBeforeFill = True
        '
        'Ta_note_priority
        '
        Me.Ta_note_priority.ClearBeforeFill = True
        '
        'Ta_cr2_service_category
        '
        Me.Ta_cr2_service_category.ClearBeforeFill = True
        '
        'Ta_contract
        '
        Me.Ta_contract.ClearBeforeFill = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(624, 512)
        Me.Controls.Add(Me.tabMain)
        Me.Controls.Add(Me.MainMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(20, 20)
        Me.MinimumSize = New System.Drawing.Size(640, 550)
        Me.Name = "frmMain"
        Me.Text = "AMP$ Admin"
        Me.tabMain.ResumeLayout(False)
        Me.tabConfig.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.bs_amps_option, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsAmps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpInptOptions.ResumeLayout(False)
        Me.grpInptOptions.PerformLayout()
        CType(Me.bs_cr2_service_category, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.bs_note_owner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_note_priority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_note_status, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_note_subject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_note_category, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.tabEdits.ResumeLayout(False)
        Me.tabGrids.ResumeLayout(False)
        Me.tabApcEdit.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        CType(Me.dgApcEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEditAction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEob1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEob2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxAPC.ResumeLayout(False)
        CType(Me.bsEditApc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tabAscEdit.ResumeLayout(False)
        Me.TableLayoutPanel13.ResumeLayout(False)
        CType(Me.dgAscEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxASC.ResumeLayout(False)
        CType(Me.bsEditAsc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.tabEsrdEdit.ResumeLayout(False)
        Me.TableLayoutPanel11.ResumeLayout(False)
        CType(Me.dgEsrdEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxESRD.ResumeLayout(False)
        CType(Me.bsEditEsrd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.tabHhaEdit.ResumeLayout(False)
        Me.TableLayoutPanel12.ResumeLayout(False)
        CType(Me.dgHhaEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxHHA.ResumeLayout(False)
        CType(Me.bsEditHha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.tabDrgEdit.ResumeLayout(False)
        Me.TableLayoutPanel6.ResumeLayout(False)
        CType(Me.dgDrgEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxDRG.ResumeLayout(False)
        CType(Me.bsEditDrg, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.tabLtchEdit.ResumeLayout(False)
        Me.TableLayoutPanel9.ResumeLayout(False)
        CType(Me.dgLtchEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxLTCH.ResumeLayout(False)
        CType(Me.bsEditLtch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.tabPsychEdit.ResumeLayout(False)
        Me.TableLayoutPanel5.ResumeLayout(False)
        CType(Me.dgPsychEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxPsych.ResumeLayout(False)
        CType(Me.bsEditPsych, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.tabRehabEdit.ResumeLayout(False)
        Me.TableLayoutPanel7.ResumeLayout(False)
        CType(Me.dgRehabEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxRehab.ResumeLayout(False)
        CType(Me.bsEditRehab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.tabSnfEdit.ResumeLayout(False)
        Me.TableLayoutPanel10.ResumeLayout(False)
        CType(Me.dgSnfEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxSNF.ResumeLayout(False)
        CType(Me.bsEditSnf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.tabContracts.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.dgContract, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bs_contract, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.tabCheck.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.gridCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxCheck.ResumeLayout(False)
        Me.tabLog.ResumeLayout(False)
        Me.TableLayoutPanel8.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.dgLog, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ctxLog.ResumeLayout(False)
        Me.tabTest.ResumeLayout(False)
        Me.TableLayoutPanel14.ResumeLayout(False)
        Me.TableLayoutPanel14.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
