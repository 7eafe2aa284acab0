Namespace Transport
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ProvMittenteLabel As System.Windows.Forms.Label
        Dim CapMittenteLabel As System.Windows.Forms.Label
        Dim IndirizzoMittenteLabel As System.Windows.Forms.Label
        Dim TelefonoMittenteLabel As System.Windows.Forms.Label
        Dim LocalitaMittenteLabel As System.Windows.Forms.Label
        Dim EmailMittenteLabel As System.Windows.Forms.Label
        Dim RagSocMittenteLabel As System.Windows.Forms.Label
        Dim ZonaMittenteLabel As System.Windows.Forms.Label
        Dim NoteMittenteLabel As System.Windows.Forms.Label
        Dim CodiceAnagraficaLabel As System.Windows.Forms.Label
        Dim NumeroLabel As System.Windows.Forms.Label
        Dim RagSocAnagraficaLabel As System.Windows.Forms.Label
        Dim ProvDestinatarioLabel As System.Windows.Forms.Label
        Dim IndirizzoDestinatarioLabel As System.Windows.Forms.Label
        Dim CapDestinatarioLabel As System.Windows.Forms.Label
        Dim LocalitaDestinatarioLabel As System.Windows.Forms.Label
        Dim TelefonoDestinatarioLabel As System.Windows.Forms.Label
        Dim RagSocDestinatarioLabel As System.Windows.Forms.Label
        Dim EmailDestinatarioLabel As System.Windows.Forms.Label
        Dim ZonaDestinatarioLabel As System.Windows.Forms.Label
        Dim NoteDestinatarioLabel As System.Windows.Forms.Label
        Dim BollaLabel As System.Windows.Forms.Label
        Dim DataBollaLabel As System.Windows.Forms.Label
        Dim StatoLabel As System.Windows.Forms.Label
        Dim DataPrevistaLabel As System.Windows.Forms.Label
        Dim OrarioPrevistoLabel As System.Windows.Forms.Label
        Dim ContattoLabel As System.Windows.Forms.Label
        Dim TelefonoContattoLabel As System.Windows.Forms.Label
        Dim FaxContattoLabel As System.Windows.Forms.Label
        Dim EmailContattoLabel As System.Windows.Forms.Label
        Dim DataConsegnaLabel As System.Windows.Forms.Label
        Dim OperatoreConsegnaLabel As System.Windows.Forms.Label
        Dim DirettriceLabel As System.Windows.Forms.Label
        Dim grdAnomalie_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim grdClienti_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim grdPacchi_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim grdTrasporti_DesignTimeLayout As Janus.Windows.GridEX.GridEXLayout
        Dim Scheme1 As Janus.Windows.Common.JanusColorScheme = New Janus.Windows.Common.JanusColorScheme()
        Dim Scheme2 As Janus.Windows.Common.JanusColorScheme = New Janus.Windows.Common.JanusColorScheme()
        Dim Scheme3 As Janus.Windows.Common.JanusColorScheme = New Janus.Windows.Common.JanusColorScheme()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        grdTrasporti_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout()
        grdClienti_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout()
        grdPacchi_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout()
        grdAnomalie_DesignTimeLayout = New Janus.Windows.GridEX.GridEXLayout()
        Me.StileApplicazione = New Janus.Windows.Common.VisualStyleManager(Me.components)
        Me.BottomToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.TopToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.RightToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.LeftToolStripPanel = New System.Windows.Forms.ToolStripPanel()
        Me.ContentPanel = New System.Windows.Forms.ToolStripContentPanel()
        Me.uiMainTab = New Janus.Windows.UI.Tab.UITab()
        Me.tabTrasporti = New Janus.Windows.UI.Tab.UITabPage()
        Me.uiTrasporti = New Janus.Windows.UI.Tab.UITab()
        Me.uiTRNuovo = New Janus.Windows.UI.Tab.UITabPage()
        Me.btnSalva = New Janus.Windows.EditControls.UIButton()
        Me.btnModifica = New Janus.Windows.EditControls.UIButton()
        Me.btnCancella = New Janus.Windows.EditControls.UIButton()
        Me.btnNuovo = New Janus.Windows.EditControls.UIButton()
        Me.UiGroupBox5 = New Janus.Windows.EditControls.UIGroupBox()
        Me.DirettriceTextBox = New System.Windows.Forms.TextBox()
        Me.TrasportiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TransportDataSet = New Transport.TransportDataSet()
        Me.OperatoreConsegnaTextBox = New System.Windows.Forms.TextBox()
        Me.DataConsegnaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.EmailContattoTextBox = New System.Windows.Forms.TextBox()
        Me.FaxContattoTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonoContattoTextBox = New System.Windows.Forms.TextBox()
        Me.ContattoTextBox = New System.Windows.Forms.TextBox()
        Me.OrarioPrevistoTextBox = New System.Windows.Forms.TextBox()
        Me.DataPrevistaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.StatoTextBox = New System.Windows.Forms.TextBox()
        Me.DataBollaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BollaTextBox = New System.Windows.Forms.TextBox()
        Me.UiGroupBox3 = New Janus.Windows.EditControls.UIGroupBox()
        Me.NoteDestinatarioTextBox = New System.Windows.Forms.TextBox()
        Me.ZonaDestinatarioTextBox = New System.Windows.Forms.TextBox()
        Me.RagSocDestinatarioTextBox = New System.Windows.Forms.TextBox()
        Me.EmailDestinatarioTextBox = New System.Windows.Forms.TextBox()
        Me.LocalitaDestinatarioTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonoDestinatarioTextBox = New System.Windows.Forms.TextBox()
        Me.IndirizzoDestinatarioTextBox = New System.Windows.Forms.TextBox()
        Me.CapDestinatarioTextBox = New System.Windows.Forms.TextBox()
        Me.ProvDestinatarioTextBox = New System.Windows.Forms.TextBox()
        Me.PannelloTrasporto = New Janus.Windows.EditControls.UIGroupBox()
        Me.NumeroTextBox = New System.Windows.Forms.TextBox()
        Me.RagSocAnagraficaTextBox = New System.Windows.Forms.TextBox()
        Me.CodiceAnagraficaTextBox = New System.Windows.Forms.TextBox()
        Me.UiGroupBox1 = New Janus.Windows.EditControls.UIGroupBox()
        Me.NoteMittenteTextBox = New System.Windows.Forms.TextBox()
        Me.RagSocMittenteTextBox = New System.Windows.Forms.TextBox()
        Me.ZonaMittenteTextBox = New System.Windows.Forms.TextBox()
        Me.LocalitaMittenteTextBox = New System.Windows.Forms.TextBox()
        Me.EmailMittenteTextBox = New System.Windows.Forms.TextBox()
        Me.IndirizzoMittenteTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonoMittenteTextBox = New System.Windows.Forms.TextBox()
        Me.ProvMittenteTextBox = New System.Windows.Forms.TextBox()
        Me.CapMittenteTextBox = New System.Windows.Forms.TextBox()
        Me.uiTRStorico = New Janus.Windows.UI.Tab.UITabPage()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtBarcode = New System.Windows.Forms.TextBox()
        Me.grdTrasporti = New Janus.Windows.GridEX.GridEX()
        Me.tabClienti = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdClienti = New Janus.Windows.GridEX.GridEX()
        Me.AnagraficaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabPacchi = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdPacchi = New Janus.Windows.GridEX.GridEX()
        Me.PacchiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabAnomalie = New Janus.Windows.UI.Tab.UITabPage()
        Me.grdAnomalie = New Janus.Windows.GridEX.GridEX()
        Me.AnomalieBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PBImport = New System.Windows.Forms.ProgressBar()
        Me.btnImportFile = New Janus.Windows.EditControls.UIButton()
        Me.AnagraficaTableAdapter = New Transport.TransportDataSetTableAdapters.AnagraficaTableAdapter()
        Me.TableAdapterManager = New Transport.TransportDataSetTableAdapters.TableAdapterManager()
        Me.AnomalieTableAdapter = New Transport.TransportDataSetTableAdapters.AnomalieTableAdapter()
        Me.PacchiTableAdapter = New Transport.TransportDataSetTableAdapters.PacchiTableAdapter()
        Me.TrasportiTableAdapter = New Transport.TransportDataSetTableAdapters.TrasportiTableAdapter()
        Me.UiPanelManager1 = New Janus.Windows.UI.Dock.UIPanelManager(Me.components)
        Me.uiButtons = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiButtonsContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.btnAllega = New Janus.Windows.EditControls.UIButton()
        Me.btnConferma = New Janus.Windows.EditControls.UIButton()
        Me.btnConsegna = New Janus.Windows.EditControls.UIButton()
        Me.btnSospendi = New Janus.Windows.EditControls.UIButton()
        Me.uiMain = New Janus.Windows.UI.Dock.UIPanel()
        Me.uiMainContainer = New Janus.Windows.UI.Dock.UIPanelInnerContainer()
        Me.AllegatiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AllegatiTableAdapter = New Transport.TransportDataSetTableAdapters.AllegatiTableAdapter()
        ProvMittenteLabel = New System.Windows.Forms.Label()
        CapMittenteLabel = New System.Windows.Forms.Label()
        IndirizzoMittenteLabel = New System.Windows.Forms.Label()
        TelefonoMittenteLabel = New System.Windows.Forms.Label()
        LocalitaMittenteLabel = New System.Windows.Forms.Label()
        EmailMittenteLabel = New System.Windows.Forms.Label()
        RagSocMittenteLabel = New System.Windows.Forms.Label()
        ZonaMittenteLabel = New System.Windows.Forms.Label()
        NoteMittenteLabel = New System.Windows.Forms.Label()
        CodiceAnagraficaLabel = New System.Windows.Forms.Label()
        NumeroLabel = New System.Windows.Forms.Label()
        RagSocAnagraficaLabel = New System.Windows.Forms.Label()
        ProvDestinatarioLabel = New System.Windows.Forms.Label()
        IndirizzoDestinatarioLabel = New System.Windows.Forms.Label()
        CapDestinatarioLabel = New System.Windows.Forms.Label()
        LocalitaDestinatarioLabel = New System.Windows.Forms.Label()
        TelefonoDestinatarioLabel = New System.Windows.Forms.Label()
        RagSocDestinatarioLabel = New System.Windows.Forms.Label()
        EmailDestinatarioLabel = New System.Windows.Forms.Label()
        ZonaDestinatarioLabel = New System.Windows.Forms.Label()
        NoteDestinatarioLabel = New System.Windows.Forms.Label()
        BollaLabel = New System.Windows.Forms.Label()
        DataBollaLabel = New System.Windows.Forms.Label()
        StatoLabel = New System.Windows.Forms.Label()
        DataPrevistaLabel = New System.Windows.Forms.Label()
        OrarioPrevistoLabel = New System.Windows.Forms.Label()
        ContattoLabel = New System.Windows.Forms.Label()
        TelefonoContattoLabel = New System.Windows.Forms.Label()
        FaxContattoLabel = New System.Windows.Forms.Label()
        EmailContattoLabel = New System.Windows.Forms.Label()
        DataConsegnaLabel = New System.Windows.Forms.Label()
        OperatoreConsegnaLabel = New System.Windows.Forms.Label()
        DirettriceLabel = New System.Windows.Forms.Label()
        CType(Me.uiMainTab, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiMainTab.SuspendLayout()
        Me.tabTrasporti.SuspendLayout()
        CType(Me.uiTrasporti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiTrasporti.SuspendLayout()
        Me.uiTRNuovo.SuspendLayout()
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox5.SuspendLayout()
        CType(Me.TrasportiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TransportDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox3.SuspendLayout()
        CType(Me.PannelloTrasporto, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PannelloTrasporto.SuspendLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.UiGroupBox1.SuspendLayout()
        Me.uiTRStorico.SuspendLayout()
        CType(Me.grdTrasporti, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabClienti.SuspendLayout()
        CType(Me.grdClienti, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnagraficaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPacchi.SuspendLayout()
        CType(Me.grdPacchi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PacchiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAnomalie.SuspendLayout()
        CType(Me.grdAnomalie, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AnomalieBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.uiButtons, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiButtons.SuspendLayout()
        Me.uiButtonsContainer.SuspendLayout()
        CType(Me.uiMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.uiMain.SuspendLayout()
        Me.uiMainContainer.SuspendLayout()
        CType(Me.AllegatiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ProvMittenteLabel
        '
        ProvMittenteLabel.AutoSize = True
        ProvMittenteLabel.BackColor = System.Drawing.Color.Transparent
        ProvMittenteLabel.Location = New System.Drawing.Point(17, 106)
        ProvMittenteLabel.Name = "ProvMittenteLabel"
        ProvMittenteLabel.Size = New System.Drawing.Size(58, 14)
        ProvMittenteLabel.TabIndex = 16
        ProvMittenteLabel.Text = "Provincia:"
        '
        'CapMittenteLabel
        '
        CapMittenteLabel.AutoSize = True
        CapMittenteLabel.BackColor = System.Drawing.Color.Transparent
        CapMittenteLabel.Location = New System.Drawing.Point(17, 134)
        CapMittenteLabel.Name = "CapMittenteLabel"
        CapMittenteLabel.Size = New System.Drawing.Size(31, 14)
        CapMittenteLabel.TabIndex = 18
        CapMittenteLabel.Text = "Cap:"
        '
        'IndirizzoMittenteLabel
        '
        IndirizzoMittenteLabel.AutoSize = True
        IndirizzoMittenteLabel.BackColor = System.Drawing.Color.Transparent
        IndirizzoMittenteLabel.Location = New System.Drawing.Point(17, 78)
        IndirizzoMittenteLabel.Name = "IndirizzoMittenteLabel"
        IndirizzoMittenteLabel.Size = New System.Drawing.Size(54, 14)
        IndirizzoMittenteLabel.TabIndex = 14
        IndirizzoMittenteLabel.Text = "Indirizzo:"
        '
        'TelefonoMittenteLabel
        '
        TelefonoMittenteLabel.AutoSize = True
        TelefonoMittenteLabel.BackColor = System.Drawing.Color.Transparent
        TelefonoMittenteLabel.Location = New System.Drawing.Point(17, 162)
        TelefonoMittenteLabel.Name = "TelefonoMittenteLabel"
        TelefonoMittenteLabel.Size = New System.Drawing.Size(60, 14)
        TelefonoMittenteLabel.TabIndex = 20
        TelefonoMittenteLabel.Text = "Telefono:"
        '
        'LocalitaMittenteLabel
        '
        LocalitaMittenteLabel.AutoSize = True
        LocalitaMittenteLabel.BackColor = System.Drawing.Color.Transparent
        LocalitaMittenteLabel.Location = New System.Drawing.Point(17, 50)
        LocalitaMittenteLabel.Name = "LocalitaMittenteLabel"
        LocalitaMittenteLabel.Size = New System.Drawing.Size(51, 14)
        LocalitaMittenteLabel.TabIndex = 12
        LocalitaMittenteLabel.Text = "Località:"
        '
        'EmailMittenteLabel
        '
        EmailMittenteLabel.AutoSize = True
        EmailMittenteLabel.BackColor = System.Drawing.Color.Transparent
        EmailMittenteLabel.Location = New System.Drawing.Point(17, 190)
        EmailMittenteLabel.Name = "EmailMittenteLabel"
        EmailMittenteLabel.Size = New System.Drawing.Size(38, 14)
        EmailMittenteLabel.TabIndex = 22
        EmailMittenteLabel.Text = "Email:"
        '
        'RagSocMittenteLabel
        '
        RagSocMittenteLabel.AutoSize = True
        RagSocMittenteLabel.BackColor = System.Drawing.Color.Transparent
        RagSocMittenteLabel.Location = New System.Drawing.Point(17, 22)
        RagSocMittenteLabel.Name = "RagSocMittenteLabel"
        RagSocMittenteLabel.Size = New System.Drawing.Size(59, 14)
        RagSocMittenteLabel.TabIndex = 10
        RagSocMittenteLabel.Text = "Rag Soc :"
        '
        'ZonaMittenteLabel
        '
        ZonaMittenteLabel.AutoSize = True
        ZonaMittenteLabel.BackColor = System.Drawing.Color.Transparent
        ZonaMittenteLabel.Location = New System.Drawing.Point(17, 218)
        ZonaMittenteLabel.Name = "ZonaMittenteLabel"
        ZonaMittenteLabel.Size = New System.Drawing.Size(38, 14)
        ZonaMittenteLabel.TabIndex = 24
        ZonaMittenteLabel.Text = "Zona:"
        '
        'NoteMittenteLabel
        '
        NoteMittenteLabel.AutoSize = True
        NoteMittenteLabel.BackColor = System.Drawing.Color.Transparent
        NoteMittenteLabel.Location = New System.Drawing.Point(17, 246)
        NoteMittenteLabel.Name = "NoteMittenteLabel"
        NoteMittenteLabel.Size = New System.Drawing.Size(38, 14)
        NoteMittenteLabel.TabIndex = 26
        NoteMittenteLabel.Text = "Note:"
        '
        'CodiceAnagraficaLabel
        '
        CodiceAnagraficaLabel.AutoSize = True
        CodiceAnagraficaLabel.BackColor = System.Drawing.Color.Transparent
        CodiceAnagraficaLabel.Location = New System.Drawing.Point(17, 50)
        CodiceAnagraficaLabel.Name = "CodiceAnagraficaLabel"
        CodiceAnagraficaLabel.Size = New System.Drawing.Size(69, 14)
        CodiceAnagraficaLabel.TabIndex = 4
        CodiceAnagraficaLabel.Text = "Cod Intest:"
        '
        'NumeroLabel
        '
        NumeroLabel.AutoSize = True
        NumeroLabel.BackColor = System.Drawing.Color.Transparent
        NumeroLabel.Location = New System.Drawing.Point(17, 21)
        NumeroLabel.Name = "NumeroLabel"
        NumeroLabel.Size = New System.Drawing.Size(54, 14)
        NumeroLabel.TabIndex = 2
        NumeroLabel.Text = "Numero:"
        '
        'RagSocAnagraficaLabel
        '
        RagSocAnagraficaLabel.AutoSize = True
        RagSocAnagraficaLabel.BackColor = System.Drawing.Color.Transparent
        RagSocAnagraficaLabel.Location = New System.Drawing.Point(17, 79)
        RagSocAnagraficaLabel.Name = "RagSocAnagraficaLabel"
        RagSocAnagraficaLabel.Size = New System.Drawing.Size(44, 14)
        RagSocAnagraficaLabel.TabIndex = 6
        RagSocAnagraficaLabel.Text = "Intest:"
        '
        'ProvDestinatarioLabel
        '
        ProvDestinatarioLabel.AutoSize = True
        ProvDestinatarioLabel.BackColor = System.Drawing.Color.Transparent
        ProvDestinatarioLabel.Location = New System.Drawing.Point(17, 106)
        ProvDestinatarioLabel.Name = "ProvDestinatarioLabel"
        ProvDestinatarioLabel.Size = New System.Drawing.Size(35, 14)
        ProvDestinatarioLabel.TabIndex = 34
        ProvDestinatarioLabel.Text = "Prov:"
        '
        'IndirizzoDestinatarioLabel
        '
        IndirizzoDestinatarioLabel.AutoSize = True
        IndirizzoDestinatarioLabel.BackColor = System.Drawing.Color.Transparent
        IndirizzoDestinatarioLabel.Location = New System.Drawing.Point(14, 78)
        IndirizzoDestinatarioLabel.Name = "IndirizzoDestinatarioLabel"
        IndirizzoDestinatarioLabel.Size = New System.Drawing.Size(54, 14)
        IndirizzoDestinatarioLabel.TabIndex = 33
        IndirizzoDestinatarioLabel.Text = "Indirizzo:"
        '
        'CapDestinatarioLabel
        '
        CapDestinatarioLabel.AutoSize = True
        CapDestinatarioLabel.BackColor = System.Drawing.Color.Transparent
        CapDestinatarioLabel.Location = New System.Drawing.Point(17, 134)
        CapDestinatarioLabel.Name = "CapDestinatarioLabel"
        CapDestinatarioLabel.Size = New System.Drawing.Size(31, 14)
        CapDestinatarioLabel.TabIndex = 35
        CapDestinatarioLabel.Text = "Cap:"
        '
        'LocalitaDestinatarioLabel
        '
        LocalitaDestinatarioLabel.AutoSize = True
        LocalitaDestinatarioLabel.BackColor = System.Drawing.Color.Transparent
        LocalitaDestinatarioLabel.Location = New System.Drawing.Point(17, 50)
        LocalitaDestinatarioLabel.Name = "LocalitaDestinatarioLabel"
        LocalitaDestinatarioLabel.Size = New System.Drawing.Size(51, 14)
        LocalitaDestinatarioLabel.TabIndex = 32
        LocalitaDestinatarioLabel.Text = "Località:"
        '
        'TelefonoDestinatarioLabel
        '
        TelefonoDestinatarioLabel.AutoSize = True
        TelefonoDestinatarioLabel.BackColor = System.Drawing.Color.Transparent
        TelefonoDestinatarioLabel.Location = New System.Drawing.Point(17, 162)
        TelefonoDestinatarioLabel.Name = "TelefonoDestinatarioLabel"
        TelefonoDestinatarioLabel.Size = New System.Drawing.Size(60, 14)
        TelefonoDestinatarioLabel.TabIndex = 36
        TelefonoDestinatarioLabel.Text = "Telefono:"
        '
        'RagSocDestinatarioLabel
        '
        RagSocDestinatarioLabel.AutoSize = True
        RagSocDestinatarioLabel.BackColor = System.Drawing.Color.Transparent
        RagSocDestinatarioLabel.Location = New System.Drawing.Point(17, 22)
        RagSocDestinatarioLabel.Name = "RagSocDestinatarioLabel"
        RagSocDestinatarioLabel.Size = New System.Drawing.Size(59, 14)
        RagSocDestinatarioLabel.TabIndex = 31
        RagSocDestinatarioLabel.Text = "Rag Soc :"
        '
        'EmailDestinatarioLabel
        '
        EmailDestinatarioLabel.AutoSize = True
        EmailDestinatarioLabel.BackColor = System.Drawing.Color.Transparent
        EmailDestinatarioLabel.Location = New System.Drawing.Point(17, 190)
        EmailDestinatarioLabel.Name = "EmailDestinatarioLabel"
        EmailDestinatarioLabel.Size = New System.Drawing.Size(38, 14)
        EmailDestinatarioLabel.TabIndex = 37
        EmailDestinatarioLabel.Text = "Email:"
        '
        'ZonaDestinatarioLabel
        '
        ZonaDestinatarioLabel.AutoSize = True
        ZonaDestinatarioLabel.BackColor = System.Drawing.Color.Transparent
        ZonaDestinatarioLabel.Location = New System.Drawing.Point(17, 218)
        ZonaDestinatarioLabel.Name = "ZonaDestinatarioLabel"
        ZonaDestinatarioLabel.Size = New System.Drawing.Size(38, 14)
        ZonaDestinatarioLabel.TabIndex = 38
        ZonaDestinatarioLabel.Text = "Zona:"
        '
        'NoteDestinatarioLabel
        '
        NoteDestinatarioLabel.AutoSize = True
        NoteDestinatarioLabel.BackColor = System.Drawing.Color.Transparent
        NoteDestinatarioLabel.Location = New System.Drawing.Point(17, 246)
        NoteDestinatarioLabel.Name = "NoteDestinatarioLabel"
        NoteDestinatarioLabel.Size = New System.Drawing.Size(38, 14)
        NoteDestinatarioLabel.TabIndex = 39
        NoteDestinatarioLabel.Text = "Note:"
        '
        'BollaLabel
        '
        BollaLabel.AutoSize = True
        BollaLabel.Location = New System.Drawing.Point(17, 19)
        BollaLabel.Name = "BollaLabel"
        BollaLabel.Size = New System.Drawing.Size(35, 14)
        BollaLabel.TabIndex = 0
        BollaLabel.Text = "Bolla:"
        '
        'DataBollaLabel
        '
        DataBollaLabel.AutoSize = True
        DataBollaLabel.Location = New System.Drawing.Point(17, 50)
        DataBollaLabel.Name = "DataBollaLabel"
        DataBollaLabel.Size = New System.Drawing.Size(64, 14)
        DataBollaLabel.TabIndex = 2
        DataBollaLabel.Text = "Data Bolla:"
        '
        'StatoLabel
        '
        StatoLabel.AutoSize = True
        StatoLabel.Location = New System.Drawing.Point(17, 80)
        StatoLabel.Name = "StatoLabel"
        StatoLabel.Size = New System.Drawing.Size(41, 14)
        StatoLabel.TabIndex = 4
        StatoLabel.Text = "Stato:"
        '
        'DataPrevistaLabel
        '
        DataPrevistaLabel.AutoSize = True
        DataPrevistaLabel.Location = New System.Drawing.Point(17, 110)
        DataPrevistaLabel.Name = "DataPrevistaLabel"
        DataPrevistaLabel.Size = New System.Drawing.Size(64, 14)
        DataPrevistaLabel.TabIndex = 6
        DataPrevistaLabel.Text = "Data Prev:"
        '
        'OrarioPrevistoLabel
        '
        OrarioPrevistoLabel.AutoSize = True
        OrarioPrevistoLabel.Location = New System.Drawing.Point(17, 140)
        OrarioPrevistoLabel.Name = "OrarioPrevistoLabel"
        OrarioPrevistoLabel.Size = New System.Drawing.Size(71, 14)
        OrarioPrevistoLabel.TabIndex = 8
        OrarioPrevistoLabel.Text = "Orario Prev:"
        '
        'ContattoLabel
        '
        ContattoLabel.AutoSize = True
        ContattoLabel.Location = New System.Drawing.Point(453, 19)
        ContattoLabel.Name = "ContattoLabel"
        ContattoLabel.Size = New System.Drawing.Size(60, 14)
        ContattoLabel.TabIndex = 10
        ContattoLabel.Text = "Contatto:"
        '
        'TelefonoContattoLabel
        '
        TelefonoContattoLabel.AutoSize = True
        TelefonoContattoLabel.Location = New System.Drawing.Point(453, 50)
        TelefonoContattoLabel.Name = "TelefonoContattoLabel"
        TelefonoContattoLabel.Size = New System.Drawing.Size(60, 14)
        TelefonoContattoLabel.TabIndex = 12
        TelefonoContattoLabel.Text = "Telefono:"
        '
        'FaxContattoLabel
        '
        FaxContattoLabel.AutoSize = True
        FaxContattoLabel.Location = New System.Drawing.Point(455, 80)
        FaxContattoLabel.Name = "FaxContattoLabel"
        FaxContattoLabel.Size = New System.Drawing.Size(29, 14)
        FaxContattoLabel.TabIndex = 14
        FaxContattoLabel.Text = "Fax:"
        '
        'EmailContattoLabel
        '
        EmailContattoLabel.AutoSize = True
        EmailContattoLabel.Location = New System.Drawing.Point(455, 110)
        EmailContattoLabel.Name = "EmailContattoLabel"
        EmailContattoLabel.Size = New System.Drawing.Size(38, 14)
        EmailContattoLabel.TabIndex = 16
        EmailContattoLabel.Text = "Email:"
        '
        'DataConsegnaLabel
        '
        DataConsegnaLabel.AutoSize = True
        DataConsegnaLabel.Location = New System.Drawing.Point(17, 172)
        DataConsegnaLabel.Name = "DataConsegnaLabel"
        DataConsegnaLabel.Size = New System.Drawing.Size(66, 14)
        DataConsegnaLabel.TabIndex = 18
        DataConsegnaLabel.Text = "Data Cons:"
        '
        'OperatoreConsegnaLabel
        '
        OperatoreConsegnaLabel.AutoSize = True
        OperatoreConsegnaLabel.Location = New System.Drawing.Point(17, 199)
        OperatoreConsegnaLabel.Name = "OperatoreConsegnaLabel"
        OperatoreConsegnaLabel.Size = New System.Drawing.Size(68, 14)
        OperatoreConsegnaLabel.TabIndex = 20
        OperatoreConsegnaLabel.Text = "Oper Cons:"
        '
        'DirettriceLabel
        '
        DirettriceLabel.AutoSize = True
        DirettriceLabel.Location = New System.Drawing.Point(455, 140)
        DirettriceLabel.Name = "DirettriceLabel"
        DirettriceLabel.Size = New System.Drawing.Size(61, 14)
        DirettriceLabel.TabIndex = 22
        DirettriceLabel.Text = "Direttrice:"
        '
        'StileApplicazione
        '
        Scheme1.HighlightTextColor = System.Drawing.SystemColors.HighlightText
        Scheme1.Name = "Scheme0"
        Scheme1.Office2007CustomColor = System.Drawing.Color.Empty
        Scheme2.HighlightTextColor = System.Drawing.SystemColors.HighlightText
        Scheme2.Name = "Scheme1"
        Scheme2.Office2007CustomColor = System.Drawing.Color.Empty
        Scheme2.VisualStyle = Janus.Windows.Common.VisualStyle.Office2003
        Scheme3.HighlightTextColor = System.Drawing.SystemColors.HighlightText
        Scheme3.Name = "Scheme2"
        Scheme3.Office2007CustomColor = System.Drawing.Color.Empty
        Scheme3.VisualStyle = Janus.Windows.Common.VisualStyle.Office2007
        Me.StileApplicazione.ColorSchemes.Add(Scheme1)
        Me.StileApplicazione.ColorSchemes.Add(Scheme2)
        Me.StileApplicazione.ColorSchemes.Add(Scheme3)
        Me.StileApplicazione.DefaultColorScheme = "Scheme0"
        '
        'BottomToolStripPanel
        '
        Me.BottomToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.BottomToolStripPanel.Name = "BottomToolStripPanel"
        Me.BottomToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.BottomToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.BottomToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'TopToolStripPanel
        '
        Me.TopToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.TopToolStripPanel.Name = "TopToolStripPanel"
        Me.TopToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TopToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.TopToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'RightToolStripPanel
        '
        Me.RightToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.RightToolStripPanel.Name = "RightToolStripPanel"
        Me.RightToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.RightToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.RightToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'LeftToolStripPanel
        '
        Me.LeftToolStripPanel.Location = New System.Drawing.Point(0, 0)
        Me.LeftToolStripPanel.Name = "LeftToolStripPanel"
        Me.LeftToolStripPanel.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.LeftToolStripPanel.RowMargin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.LeftToolStripPanel.Size = New System.Drawing.Size(0, 0)
        '
        'ContentPanel
        '
        Me.ContentPanel.AutoScroll = True
        Me.ContentPanel.Size = New System.Drawing.Size(1264, 705)
        '
        'uiMainTab
        '
        Me.uiMainTab.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uiMainTab.FirstTabOffset = 25
        Me.uiMainTab.Location = New System.Drawing.Point(0, 0)
        Me.uiMainTab.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.uiMainTab.Name = "uiMainTab"
        Me.uiMainTab.Size = New System.Drawing.Size(1060, 648)
        Me.uiMainTab.TabIndex = 0
        Me.uiMainTab.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.tabTrasporti, Me.tabClienti, Me.tabPacchi, Me.tabAnomalie})
        Me.uiMainTab.VisualStyleManager = Me.StileApplicazione
        '
        'tabTrasporti
        '
        Me.tabTrasporti.Controls.Add(Me.uiTrasporti)
        Me.tabTrasporti.Location = New System.Drawing.Point(1, 22)
        Me.tabTrasporti.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabTrasporti.Name = "tabTrasporti"
        Me.tabTrasporti.Size = New System.Drawing.Size(1058, 625)
        Me.tabTrasporti.TabStop = True
        Me.tabTrasporti.Text = "Trasporti"
        '
        'uiTrasporti
        '
        Me.uiTrasporti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.uiTrasporti.Location = New System.Drawing.Point(0, 0)
        Me.uiTrasporti.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.uiTrasporti.Name = "uiTrasporti"
        Me.uiTrasporti.Size = New System.Drawing.Size(1058, 625)
        Me.uiTrasporti.TabIndex = 0
        Me.uiTrasporti.TabPages.AddRange(New Janus.Windows.UI.Tab.UITabPage() {Me.uiTRNuovo, Me.uiTRStorico})
        Me.uiTrasporti.TabStripAlignment = Janus.Windows.UI.Tab.TabStripAlignment.Left
        Me.uiTrasporti.VisualStyleManager = Me.StileApplicazione
        '
        'uiTRNuovo
        '
        Me.uiTRNuovo.Controls.Add(Me.btnSalva)
        Me.uiTRNuovo.Controls.Add(Me.btnModifica)
        Me.uiTRNuovo.Controls.Add(Me.btnCancella)
        Me.uiTRNuovo.Controls.Add(Me.btnNuovo)
        Me.uiTRNuovo.Controls.Add(Me.UiGroupBox5)
        Me.uiTRNuovo.Controls.Add(Me.UiGroupBox3)
        Me.uiTRNuovo.Controls.Add(Me.PannelloTrasporto)
        Me.uiTRNuovo.Controls.Add(Me.UiGroupBox1)
        Me.uiTRNuovo.Location = New System.Drawing.Point(23, 1)
        Me.uiTRNuovo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.uiTRNuovo.Name = "uiTRNuovo"
        Me.uiTRNuovo.Size = New System.Drawing.Size(1034, 623)
        Me.uiTRNuovo.TabStop = True
        Me.uiTRNuovo.Text = "Trasporto"
        '
        'btnSalva
        '
        Me.btnSalva.Image = CType(resources.GetObject("btnSalva.Image"), System.Drawing.Image)
        Me.btnSalva.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnSalva.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSalva.Location = New System.Drawing.Point(721, 24)
        Me.btnSalva.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSalva.Name = "btnSalva"
        Me.btnSalva.Size = New System.Drawing.Size(70, 70)
        Me.btnSalva.TabIndex = 58
        Me.btnSalva.Text = "Salva"
        Me.btnSalva.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Far
        Me.btnSalva.VisualStyleManager = Me.StileApplicazione
        '
        'btnModifica
        '
        Me.btnModifica.Image = CType(resources.GetObject("btnModifica.Image"), System.Drawing.Image)
        Me.btnModifica.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnModifica.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnModifica.Location = New System.Drawing.Point(635, 24)
        Me.btnModifica.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnModifica.Name = "btnModifica"
        Me.btnModifica.Size = New System.Drawing.Size(70, 70)
        Me.btnModifica.TabIndex = 57
        Me.btnModifica.Text = "Modifica"
        Me.btnModifica.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Far
        Me.btnModifica.VisualStyleManager = Me.StileApplicazione
        '
        'btnCancella
        '
        Me.btnCancella.Image = CType(resources.GetObject("btnCancella.Image"), System.Drawing.Image)
        Me.btnCancella.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnCancella.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnCancella.Location = New System.Drawing.Point(549, 24)
        Me.btnCancella.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnCancella.Name = "btnCancella"
        Me.btnCancella.Size = New System.Drawing.Size(70, 70)
        Me.btnCancella.TabIndex = 56
        Me.btnCancella.Text = "Cancella"
        Me.btnCancella.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Far
        Me.btnCancella.VisualStyleManager = Me.StileApplicazione
        '
        'btnNuovo
        '
        Me.btnNuovo.Image = CType(resources.GetObject("btnNuovo.Image"), System.Drawing.Image)
        Me.btnNuovo.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnNuovo.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnNuovo.Location = New System.Drawing.Point(463, 24)
        Me.btnNuovo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnNuovo.Name = "btnNuovo"
        Me.btnNuovo.Size = New System.Drawing.Size(70, 70)
        Me.btnNuovo.TabIndex = 55
        Me.btnNuovo.Text = "Nuovo"
        Me.btnNuovo.TextVerticalAlignment = Janus.Windows.EditControls.TextAlignment.Far
        Me.btnNuovo.VisualStyleManager = Me.StileApplicazione
        '
        'UiGroupBox5
        '
        Me.UiGroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox5.Controls.Add(DirettriceLabel)
        Me.UiGroupBox5.Controls.Add(Me.DirettriceTextBox)
        Me.UiGroupBox5.Controls.Add(OperatoreConsegnaLabel)
        Me.UiGroupBox5.Controls.Add(Me.OperatoreConsegnaTextBox)
        Me.UiGroupBox5.Controls.Add(DataConsegnaLabel)
        Me.UiGroupBox5.Controls.Add(Me.DataConsegnaDateTimePicker)
        Me.UiGroupBox5.Controls.Add(EmailContattoLabel)
        Me.UiGroupBox5.Controls.Add(Me.EmailContattoTextBox)
        Me.UiGroupBox5.Controls.Add(FaxContattoLabel)
        Me.UiGroupBox5.Controls.Add(Me.FaxContattoTextBox)
        Me.UiGroupBox5.Controls.Add(TelefonoContattoLabel)
        Me.UiGroupBox5.Controls.Add(Me.TelefonoContattoTextBox)
        Me.UiGroupBox5.Controls.Add(ContattoLabel)
        Me.UiGroupBox5.Controls.Add(Me.ContattoTextBox)
        Me.UiGroupBox5.Controls.Add(OrarioPrevistoLabel)
        Me.UiGroupBox5.Controls.Add(Me.OrarioPrevistoTextBox)
        Me.UiGroupBox5.Controls.Add(DataPrevistaLabel)
        Me.UiGroupBox5.Controls.Add(Me.DataPrevistaDateTimePicker)
        Me.UiGroupBox5.Controls.Add(StatoLabel)
        Me.UiGroupBox5.Controls.Add(Me.StatoTextBox)
        Me.UiGroupBox5.Controls.Add(DataBollaLabel)
        Me.UiGroupBox5.Controls.Add(Me.DataBollaDateTimePicker)
        Me.UiGroupBox5.Controls.Add(BollaLabel)
        Me.UiGroupBox5.Controls.Add(Me.BollaTextBox)
        Me.UiGroupBox5.Location = New System.Drawing.Point(27, 450)
        Me.UiGroupBox5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UiGroupBox5.Name = "UiGroupBox5"
        Me.UiGroupBox5.Size = New System.Drawing.Size(850, 233)
        Me.UiGroupBox5.TabIndex = 3
        Me.UiGroupBox5.Text = "Bolla"
        Me.UiGroupBox5.VisualStyleManager = Me.StileApplicazione
        '
        'DirettriceTextBox
        '
        Me.DirettriceTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "Direttrice", True))
        Me.DirettriceTextBox.Location = New System.Drawing.Point(541, 137)
        Me.DirettriceTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DirettriceTextBox.Name = "DirettriceTextBox"
        Me.DirettriceTextBox.Size = New System.Drawing.Size(282, 22)
        Me.DirettriceTextBox.TabIndex = 11
        '
        'TrasportiBindingSource
        '
        Me.TrasportiBindingSource.DataMember = "Trasporti"
        Me.TrasportiBindingSource.DataSource = Me.TransportDataSet
        '
        'TransportDataSet
        '
        Me.TransportDataSet.DataSetName = "TransportDataSet"
        Me.TransportDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OperatoreConsegnaTextBox
        '
        Me.OperatoreConsegnaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "OperatoreConsegna", True))
        Me.OperatoreConsegnaTextBox.Location = New System.Drawing.Point(103, 196)
        Me.OperatoreConsegnaTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OperatoreConsegnaTextBox.Name = "OperatoreConsegnaTextBox"
        Me.OperatoreConsegnaTextBox.Size = New System.Drawing.Size(282, 22)
        Me.OperatoreConsegnaTextBox.TabIndex = 6
        '
        'DataConsegnaDateTimePicker
        '
        Me.DataConsegnaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TrasportiBindingSource, "DataConsegna", True))
        Me.DataConsegnaDateTimePicker.Location = New System.Drawing.Point(103, 166)
        Me.DataConsegnaDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataConsegnaDateTimePicker.Name = "DataConsegnaDateTimePicker"
        Me.DataConsegnaDateTimePicker.Size = New System.Drawing.Size(282, 22)
        Me.DataConsegnaDateTimePicker.TabIndex = 5
        '
        'EmailContattoTextBox
        '
        Me.EmailContattoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "EmailContatto", True))
        Me.EmailContattoTextBox.Location = New System.Drawing.Point(541, 106)
        Me.EmailContattoTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmailContattoTextBox.Name = "EmailContattoTextBox"
        Me.EmailContattoTextBox.Size = New System.Drawing.Size(282, 22)
        Me.EmailContattoTextBox.TabIndex = 10
        '
        'FaxContattoTextBox
        '
        Me.FaxContattoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "FaxContatto", True))
        Me.FaxContattoTextBox.Location = New System.Drawing.Point(541, 76)
        Me.FaxContattoTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FaxContattoTextBox.Name = "FaxContattoTextBox"
        Me.FaxContattoTextBox.Size = New System.Drawing.Size(282, 22)
        Me.FaxContattoTextBox.TabIndex = 9
        '
        'TelefonoContattoTextBox
        '
        Me.TelefonoContattoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "TelefonoContatto", True))
        Me.TelefonoContattoTextBox.Location = New System.Drawing.Point(541, 46)
        Me.TelefonoContattoTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TelefonoContattoTextBox.Name = "TelefonoContattoTextBox"
        Me.TelefonoContattoTextBox.Size = New System.Drawing.Size(282, 22)
        Me.TelefonoContattoTextBox.TabIndex = 8
        '
        'ContattoTextBox
        '
        Me.ContattoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "Contatto", True))
        Me.ContattoTextBox.Location = New System.Drawing.Point(541, 16)
        Me.ContattoTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ContattoTextBox.Name = "ContattoTextBox"
        Me.ContattoTextBox.Size = New System.Drawing.Size(282, 22)
        Me.ContattoTextBox.TabIndex = 7
        '
        'OrarioPrevistoTextBox
        '
        Me.OrarioPrevistoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "OrarioPrevisto", True))
        Me.OrarioPrevistoTextBox.Location = New System.Drawing.Point(103, 136)
        Me.OrarioPrevistoTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.OrarioPrevistoTextBox.Name = "OrarioPrevistoTextBox"
        Me.OrarioPrevistoTextBox.Size = New System.Drawing.Size(282, 22)
        Me.OrarioPrevistoTextBox.TabIndex = 4
        '
        'DataPrevistaDateTimePicker
        '
        Me.DataPrevistaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TrasportiBindingSource, "DataPrevista", True))
        Me.DataPrevistaDateTimePicker.Location = New System.Drawing.Point(103, 107)
        Me.DataPrevistaDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataPrevistaDateTimePicker.Name = "DataPrevistaDateTimePicker"
        Me.DataPrevistaDateTimePicker.Size = New System.Drawing.Size(282, 22)
        Me.DataPrevistaDateTimePicker.TabIndex = 3
        '
        'StatoTextBox
        '
        Me.StatoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "Stato", True))
        Me.StatoTextBox.Location = New System.Drawing.Point(103, 76)
        Me.StatoTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.StatoTextBox.Name = "StatoTextBox"
        Me.StatoTextBox.Size = New System.Drawing.Size(282, 22)
        Me.StatoTextBox.TabIndex = 2
        '
        'DataBollaDateTimePicker
        '
        Me.DataBollaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.TrasportiBindingSource, "DataBolla", True))
        Me.DataBollaDateTimePicker.Location = New System.Drawing.Point(103, 46)
        Me.DataBollaDateTimePicker.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.DataBollaDateTimePicker.Name = "DataBollaDateTimePicker"
        Me.DataBollaDateTimePicker.Size = New System.Drawing.Size(282, 22)
        Me.DataBollaDateTimePicker.TabIndex = 1
        '
        'BollaTextBox
        '
        Me.BollaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "Bolla", True))
        Me.BollaTextBox.Location = New System.Drawing.Point(103, 16)
        Me.BollaTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.BollaTextBox.Name = "BollaTextBox"
        Me.BollaTextBox.Size = New System.Drawing.Size(282, 22)
        Me.BollaTextBox.TabIndex = 0
        '
        'UiGroupBox3
        '
        Me.UiGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox3.Controls.Add(NoteDestinatarioLabel)
        Me.UiGroupBox3.Controls.Add(Me.NoteDestinatarioTextBox)
        Me.UiGroupBox3.Controls.Add(ZonaDestinatarioLabel)
        Me.UiGroupBox3.Controls.Add(Me.ZonaDestinatarioTextBox)
        Me.UiGroupBox3.Controls.Add(Me.RagSocDestinatarioTextBox)
        Me.UiGroupBox3.Controls.Add(EmailDestinatarioLabel)
        Me.UiGroupBox3.Controls.Add(RagSocDestinatarioLabel)
        Me.UiGroupBox3.Controls.Add(Me.EmailDestinatarioTextBox)
        Me.UiGroupBox3.Controls.Add(Me.LocalitaDestinatarioTextBox)
        Me.UiGroupBox3.Controls.Add(TelefonoDestinatarioLabel)
        Me.UiGroupBox3.Controls.Add(LocalitaDestinatarioLabel)
        Me.UiGroupBox3.Controls.Add(Me.TelefonoDestinatarioTextBox)
        Me.UiGroupBox3.Controls.Add(Me.IndirizzoDestinatarioTextBox)
        Me.UiGroupBox3.Controls.Add(CapDestinatarioLabel)
        Me.UiGroupBox3.Controls.Add(IndirizzoDestinatarioLabel)
        Me.UiGroupBox3.Controls.Add(Me.CapDestinatarioTextBox)
        Me.UiGroupBox3.Controls.Add(Me.ProvDestinatarioTextBox)
        Me.UiGroupBox3.Controls.Add(ProvDestinatarioLabel)
        Me.UiGroupBox3.Location = New System.Drawing.Point(463, 126)
        Me.UiGroupBox3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UiGroupBox3.Name = "UiGroupBox3"
        Me.UiGroupBox3.Size = New System.Drawing.Size(414, 316)
        Me.UiGroupBox3.TabIndex = 2
        Me.UiGroupBox3.Text = "Destinatario"
        Me.UiGroupBox3.VisualStyleManager = Me.StileApplicazione
        '
        'NoteDestinatarioTextBox
        '
        Me.NoteDestinatarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "NoteDestinatario", True))
        Me.NoteDestinatarioTextBox.Location = New System.Drawing.Point(105, 243)
        Me.NoteDestinatarioTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NoteDestinatarioTextBox.Multiline = True
        Me.NoteDestinatarioTextBox.Name = "NoteDestinatarioTextBox"
        Me.NoteDestinatarioTextBox.Size = New System.Drawing.Size(282, 61)
        Me.NoteDestinatarioTextBox.TabIndex = 8
        '
        'ZonaDestinatarioTextBox
        '
        Me.ZonaDestinatarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "ZonaDestinatario", True))
        Me.ZonaDestinatarioTextBox.Location = New System.Drawing.Point(105, 215)
        Me.ZonaDestinatarioTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ZonaDestinatarioTextBox.Name = "ZonaDestinatarioTextBox"
        Me.ZonaDestinatarioTextBox.Size = New System.Drawing.Size(282, 22)
        Me.ZonaDestinatarioTextBox.TabIndex = 7
        '
        'RagSocDestinatarioTextBox
        '
        Me.RagSocDestinatarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "RagSocDestinatario", True))
        Me.RagSocDestinatarioTextBox.Location = New System.Drawing.Point(105, 19)
        Me.RagSocDestinatarioTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RagSocDestinatarioTextBox.Name = "RagSocDestinatarioTextBox"
        Me.RagSocDestinatarioTextBox.Size = New System.Drawing.Size(282, 22)
        Me.RagSocDestinatarioTextBox.TabIndex = 0
        '
        'EmailDestinatarioTextBox
        '
        Me.EmailDestinatarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "EmailDestinatario", True))
        Me.EmailDestinatarioTextBox.Location = New System.Drawing.Point(105, 187)
        Me.EmailDestinatarioTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmailDestinatarioTextBox.Name = "EmailDestinatarioTextBox"
        Me.EmailDestinatarioTextBox.Size = New System.Drawing.Size(282, 22)
        Me.EmailDestinatarioTextBox.TabIndex = 6
        '
        'LocalitaDestinatarioTextBox
        '
        Me.LocalitaDestinatarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "LocalitaDestinatario", True))
        Me.LocalitaDestinatarioTextBox.Location = New System.Drawing.Point(105, 47)
        Me.LocalitaDestinatarioTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LocalitaDestinatarioTextBox.Name = "LocalitaDestinatarioTextBox"
        Me.LocalitaDestinatarioTextBox.Size = New System.Drawing.Size(282, 22)
        Me.LocalitaDestinatarioTextBox.TabIndex = 1
        '
        'TelefonoDestinatarioTextBox
        '
        Me.TelefonoDestinatarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "TelefonoDestinatario", True))
        Me.TelefonoDestinatarioTextBox.Location = New System.Drawing.Point(105, 159)
        Me.TelefonoDestinatarioTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TelefonoDestinatarioTextBox.Name = "TelefonoDestinatarioTextBox"
        Me.TelefonoDestinatarioTextBox.Size = New System.Drawing.Size(282, 22)
        Me.TelefonoDestinatarioTextBox.TabIndex = 5
        '
        'IndirizzoDestinatarioTextBox
        '
        Me.IndirizzoDestinatarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "IndirizzoDestinatario", True))
        Me.IndirizzoDestinatarioTextBox.Location = New System.Drawing.Point(105, 75)
        Me.IndirizzoDestinatarioTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IndirizzoDestinatarioTextBox.Name = "IndirizzoDestinatarioTextBox"
        Me.IndirizzoDestinatarioTextBox.Size = New System.Drawing.Size(282, 22)
        Me.IndirizzoDestinatarioTextBox.TabIndex = 2
        '
        'CapDestinatarioTextBox
        '
        Me.CapDestinatarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "CapDestinatario", True))
        Me.CapDestinatarioTextBox.Location = New System.Drawing.Point(105, 131)
        Me.CapDestinatarioTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CapDestinatarioTextBox.Name = "CapDestinatarioTextBox"
        Me.CapDestinatarioTextBox.Size = New System.Drawing.Size(282, 22)
        Me.CapDestinatarioTextBox.TabIndex = 4
        '
        'ProvDestinatarioTextBox
        '
        Me.ProvDestinatarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "ProvDestinatario", True))
        Me.ProvDestinatarioTextBox.Location = New System.Drawing.Point(105, 103)
        Me.ProvDestinatarioTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProvDestinatarioTextBox.Name = "ProvDestinatarioTextBox"
        Me.ProvDestinatarioTextBox.Size = New System.Drawing.Size(282, 22)
        Me.ProvDestinatarioTextBox.TabIndex = 3
        '
        'PannelloTrasporto
        '
        Me.PannelloTrasporto.BackColor = System.Drawing.Color.Transparent
        Me.PannelloTrasporto.Controls.Add(RagSocAnagraficaLabel)
        Me.PannelloTrasporto.Controls.Add(Me.NumeroTextBox)
        Me.PannelloTrasporto.Controls.Add(Me.RagSocAnagraficaTextBox)
        Me.PannelloTrasporto.Controls.Add(NumeroLabel)
        Me.PannelloTrasporto.Controls.Add(CodiceAnagraficaLabel)
        Me.PannelloTrasporto.Controls.Add(Me.CodiceAnagraficaTextBox)
        Me.PannelloTrasporto.Location = New System.Drawing.Point(27, 6)
        Me.PannelloTrasporto.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PannelloTrasporto.Name = "PannelloTrasporto"
        Me.PannelloTrasporto.Size = New System.Drawing.Size(416, 112)
        Me.PannelloTrasporto.TabIndex = 0
        Me.PannelloTrasporto.Text = "Trasporto"
        Me.PannelloTrasporto.VisualStyleManager = Me.StileApplicazione
        '
        'NumeroTextBox
        '
        Me.NumeroTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "RifTrasp", True))
        Me.NumeroTextBox.Location = New System.Drawing.Point(103, 18)
        Me.NumeroTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NumeroTextBox.Name = "NumeroTextBox"
        Me.NumeroTextBox.Size = New System.Drawing.Size(282, 22)
        Me.NumeroTextBox.TabIndex = 0
        '
        'RagSocAnagraficaTextBox
        '
        Me.RagSocAnagraficaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "RagSocAnagrafica", True))
        Me.RagSocAnagraficaTextBox.Location = New System.Drawing.Point(103, 76)
        Me.RagSocAnagraficaTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RagSocAnagraficaTextBox.Name = "RagSocAnagraficaTextBox"
        Me.RagSocAnagraficaTextBox.Size = New System.Drawing.Size(282, 22)
        Me.RagSocAnagraficaTextBox.TabIndex = 2
        '
        'CodiceAnagraficaTextBox
        '
        Me.CodiceAnagraficaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "CodiceAnagrafica", True))
        Me.CodiceAnagraficaTextBox.Location = New System.Drawing.Point(103, 47)
        Me.CodiceAnagraficaTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CodiceAnagraficaTextBox.Name = "CodiceAnagraficaTextBox"
        Me.CodiceAnagraficaTextBox.Size = New System.Drawing.Size(282, 22)
        Me.CodiceAnagraficaTextBox.TabIndex = 1
        '
        'UiGroupBox1
        '
        Me.UiGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.UiGroupBox1.Controls.Add(NoteMittenteLabel)
        Me.UiGroupBox1.Controls.Add(Me.NoteMittenteTextBox)
        Me.UiGroupBox1.Controls.Add(Me.RagSocMittenteTextBox)
        Me.UiGroupBox1.Controls.Add(ZonaMittenteLabel)
        Me.UiGroupBox1.Controls.Add(RagSocMittenteLabel)
        Me.UiGroupBox1.Controls.Add(Me.ZonaMittenteTextBox)
        Me.UiGroupBox1.Controls.Add(Me.LocalitaMittenteTextBox)
        Me.UiGroupBox1.Controls.Add(EmailMittenteLabel)
        Me.UiGroupBox1.Controls.Add(LocalitaMittenteLabel)
        Me.UiGroupBox1.Controls.Add(Me.EmailMittenteTextBox)
        Me.UiGroupBox1.Controls.Add(Me.IndirizzoMittenteTextBox)
        Me.UiGroupBox1.Controls.Add(TelefonoMittenteLabel)
        Me.UiGroupBox1.Controls.Add(IndirizzoMittenteLabel)
        Me.UiGroupBox1.Controls.Add(Me.TelefonoMittenteTextBox)
        Me.UiGroupBox1.Controls.Add(Me.ProvMittenteTextBox)
        Me.UiGroupBox1.Controls.Add(CapMittenteLabel)
        Me.UiGroupBox1.Controls.Add(ProvMittenteLabel)
        Me.UiGroupBox1.Controls.Add(Me.CapMittenteTextBox)
        Me.UiGroupBox1.Location = New System.Drawing.Point(27, 126)
        Me.UiGroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UiGroupBox1.Name = "UiGroupBox1"
        Me.UiGroupBox1.Size = New System.Drawing.Size(416, 316)
        Me.UiGroupBox1.TabIndex = 1
        Me.UiGroupBox1.Text = "Mittente"
        Me.UiGroupBox1.VisualStyleManager = Me.StileApplicazione
        '
        'NoteMittenteTextBox
        '
        Me.NoteMittenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "NoteMittente", True))
        Me.NoteMittenteTextBox.Location = New System.Drawing.Point(103, 243)
        Me.NoteMittenteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.NoteMittenteTextBox.Multiline = True
        Me.NoteMittenteTextBox.Name = "NoteMittenteTextBox"
        Me.NoteMittenteTextBox.Size = New System.Drawing.Size(282, 61)
        Me.NoteMittenteTextBox.TabIndex = 8
        '
        'RagSocMittenteTextBox
        '
        Me.RagSocMittenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "RagSocMittente", True))
        Me.RagSocMittenteTextBox.Location = New System.Drawing.Point(103, 19)
        Me.RagSocMittenteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.RagSocMittenteTextBox.Name = "RagSocMittenteTextBox"
        Me.RagSocMittenteTextBox.Size = New System.Drawing.Size(282, 22)
        Me.RagSocMittenteTextBox.TabIndex = 0
        '
        'ZonaMittenteTextBox
        '
        Me.ZonaMittenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "ZonaMittente", True))
        Me.ZonaMittenteTextBox.Location = New System.Drawing.Point(103, 215)
        Me.ZonaMittenteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ZonaMittenteTextBox.Name = "ZonaMittenteTextBox"
        Me.ZonaMittenteTextBox.Size = New System.Drawing.Size(282, 22)
        Me.ZonaMittenteTextBox.TabIndex = 7
        '
        'LocalitaMittenteTextBox
        '
        Me.LocalitaMittenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "LocalitaMittente", True))
        Me.LocalitaMittenteTextBox.Location = New System.Drawing.Point(103, 47)
        Me.LocalitaMittenteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LocalitaMittenteTextBox.Name = "LocalitaMittenteTextBox"
        Me.LocalitaMittenteTextBox.Size = New System.Drawing.Size(282, 22)
        Me.LocalitaMittenteTextBox.TabIndex = 1
        '
        'EmailMittenteTextBox
        '
        Me.EmailMittenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "EmailMittente", True))
        Me.EmailMittenteTextBox.Location = New System.Drawing.Point(103, 187)
        Me.EmailMittenteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.EmailMittenteTextBox.Name = "EmailMittenteTextBox"
        Me.EmailMittenteTextBox.Size = New System.Drawing.Size(282, 22)
        Me.EmailMittenteTextBox.TabIndex = 6
        '
        'IndirizzoMittenteTextBox
        '
        Me.IndirizzoMittenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "IndirizzoMittente", True))
        Me.IndirizzoMittenteTextBox.Location = New System.Drawing.Point(103, 75)
        Me.IndirizzoMittenteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.IndirizzoMittenteTextBox.Name = "IndirizzoMittenteTextBox"
        Me.IndirizzoMittenteTextBox.Size = New System.Drawing.Size(282, 22)
        Me.IndirizzoMittenteTextBox.TabIndex = 2
        '
        'TelefonoMittenteTextBox
        '
        Me.TelefonoMittenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "TelefonoMittente", True))
        Me.TelefonoMittenteTextBox.Location = New System.Drawing.Point(103, 159)
        Me.TelefonoMittenteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.TelefonoMittenteTextBox.Name = "TelefonoMittenteTextBox"
        Me.TelefonoMittenteTextBox.Size = New System.Drawing.Size(282, 22)
        Me.TelefonoMittenteTextBox.TabIndex = 5
        '
        'ProvMittenteTextBox
        '
        Me.ProvMittenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "ProvMittente", True))
        Me.ProvMittenteTextBox.Location = New System.Drawing.Point(103, 103)
        Me.ProvMittenteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ProvMittenteTextBox.Name = "ProvMittenteTextBox"
        Me.ProvMittenteTextBox.Size = New System.Drawing.Size(282, 22)
        Me.ProvMittenteTextBox.TabIndex = 3
        '
        'CapMittenteTextBox
        '
        Me.CapMittenteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TrasportiBindingSource, "CapMittente", True))
        Me.CapMittenteTextBox.Location = New System.Drawing.Point(103, 131)
        Me.CapMittenteTextBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CapMittenteTextBox.Name = "CapMittenteTextBox"
        Me.CapMittenteTextBox.Size = New System.Drawing.Size(282, 22)
        Me.CapMittenteTextBox.TabIndex = 4
        '
        'uiTRStorico
        '
        Me.uiTRStorico.Controls.Add(Me.Label4)
        Me.uiTRStorico.Controls.Add(Me.Label3)
        Me.uiTRStorico.Controls.Add(Me.Label2)
        Me.uiTRStorico.Controls.Add(Me.Label1)
        Me.uiTRStorico.Controls.Add(Me.txtBarcode)
        Me.uiTRStorico.Controls.Add(Me.grdTrasporti)
        Me.uiTRStorico.Location = New System.Drawing.Point(23, 1)
        Me.uiTRStorico.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.uiTRStorico.Name = "uiTRStorico"
        Me.uiTRStorico.Size = New System.Drawing.Size(1034, 623)
        Me.uiTRStorico.TabStop = True
        Me.uiTRStorico.Text = "Storico"
        '
        'Label4
        '
        Me.Label4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(887, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "SOSPESA"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label3.BackColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(795, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(86, 15)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "CONSEGNATA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.BackColor = System.Drawing.Color.Lime
        Me.Label2.Location = New System.Drawing.Point(703, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(86, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "CONFERMATA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.BackColor = System.Drawing.Color.Silver
        Me.Label1.Location = New System.Drawing.Point(611, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "NUOVA"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtBarcode
        '
        Me.txtBarcode.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtBarcode.Location = New System.Drawing.Point(3, 595)
        Me.txtBarcode.Name = "txtBarcode"
        Me.txtBarcode.Size = New System.Drawing.Size(357, 22)
        Me.txtBarcode.TabIndex = 1
        '
        'grdTrasporti
        '
        Me.grdTrasporti.AllowEdit = Janus.Windows.GridEX.InheritableBoolean.[False]
        Me.grdTrasporti.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTrasporti.DataSource = Me.TrasportiBindingSource
        grdTrasporti_DesignTimeLayout.LayoutString = resources.GetString("grdTrasporti_DesignTimeLayout.LayoutString")
        Me.grdTrasporti.DesignTimeLayout = grdTrasporti_DesignTimeLayout
        Me.grdTrasporti.DynamicFiltering = True
        Me.grdTrasporti.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        Me.grdTrasporti.Hierarchical = True
        Me.grdTrasporti.Location = New System.Drawing.Point(0, 0)
        Me.grdTrasporti.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grdTrasporti.Name = "grdTrasporti"
        Me.grdTrasporti.Size = New System.Drawing.Size(1034, 591)
        Me.grdTrasporti.TabIndex = 0
        Me.grdTrasporti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdTrasporti.VisualStyleManager = Me.StileApplicazione
        '
        'tabClienti
        '
        Me.tabClienti.Controls.Add(Me.grdClienti)
        Me.tabClienti.Location = New System.Drawing.Point(1, 22)
        Me.tabClienti.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabClienti.Name = "tabClienti"
        Me.tabClienti.Size = New System.Drawing.Size(1043, 573)
        Me.tabClienti.TabStop = True
        Me.tabClienti.Text = "Clienti"
        '
        'grdClienti
        '
        Me.grdClienti.DataSource = Me.AnagraficaBindingSource
        grdClienti_DesignTimeLayout.LayoutString = resources.GetString("grdClienti_DesignTimeLayout.LayoutString")
        Me.grdClienti.DesignTimeLayout = grdClienti_DesignTimeLayout
        Me.grdClienti.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdClienti.Location = New System.Drawing.Point(0, 0)
        Me.grdClienti.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grdClienti.Name = "grdClienti"
        Me.grdClienti.Size = New System.Drawing.Size(1043, 573)
        Me.grdClienti.TabIndex = 0
        Me.grdClienti.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdClienti.VisualStyleManager = Me.StileApplicazione
        '
        'AnagraficaBindingSource
        '
        Me.AnagraficaBindingSource.DataMember = "Anagrafica"
        Me.AnagraficaBindingSource.DataSource = Me.TransportDataSet
        '
        'tabPacchi
        '
        Me.tabPacchi.Controls.Add(Me.grdPacchi)
        Me.tabPacchi.Location = New System.Drawing.Point(1, 22)
        Me.tabPacchi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabPacchi.Name = "tabPacchi"
        Me.tabPacchi.Size = New System.Drawing.Size(1047, 564)
        Me.tabPacchi.TabStop = True
        Me.tabPacchi.Text = "Pacchi"
        '
        'grdPacchi
        '
        Me.grdPacchi.DataSource = Me.PacchiBindingSource
        grdPacchi_DesignTimeLayout.LayoutString = resources.GetString("grdPacchi_DesignTimeLayout.LayoutString")
        Me.grdPacchi.DesignTimeLayout = grdPacchi_DesignTimeLayout
        Me.grdPacchi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdPacchi.Location = New System.Drawing.Point(0, 0)
        Me.grdPacchi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grdPacchi.Name = "grdPacchi"
        Me.grdPacchi.Size = New System.Drawing.Size(1047, 564)
        Me.grdPacchi.TabIndex = 0
        Me.grdPacchi.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdPacchi.VisualStyleManager = Me.StileApplicazione
        '
        'PacchiBindingSource
        '
        Me.PacchiBindingSource.DataMember = "Pacchi"
        Me.PacchiBindingSource.DataSource = Me.TransportDataSet
        '
        'tabAnomalie
        '
        Me.tabAnomalie.Controls.Add(Me.grdAnomalie)
        Me.tabAnomalie.Location = New System.Drawing.Point(1, 22)
        Me.tabAnomalie.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.tabAnomalie.Name = "tabAnomalie"
        Me.tabAnomalie.Size = New System.Drawing.Size(1047, 564)
        Me.tabAnomalie.TabStop = True
        Me.tabAnomalie.Text = "Anomalie"
        '
        'grdAnomalie
        '
        Me.grdAnomalie.DataSource = Me.AnomalieBindingSource
        grdAnomalie_DesignTimeLayout.LayoutString = resources.GetString("grdAnomalie_DesignTimeLayout.LayoutString")
        Me.grdAnomalie.DesignTimeLayout = grdAnomalie_DesignTimeLayout
        Me.grdAnomalie.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdAnomalie.Location = New System.Drawing.Point(0, 0)
        Me.grdAnomalie.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grdAnomalie.Name = "grdAnomalie"
        Me.grdAnomalie.Size = New System.Drawing.Size(1047, 564)
        Me.grdAnomalie.TabIndex = 0
        Me.grdAnomalie.VisualStyle = Janus.Windows.GridEX.VisualStyle.Office2007
        Me.grdAnomalie.VisualStyleManager = Me.StileApplicazione
        '
        'AnomalieBindingSource
        '
        Me.AnomalieBindingSource.DataMember = "Anomalie"
        Me.AnomalieBindingSource.DataSource = Me.TransportDataSet
        '
        'PBImport
        '
        Me.PBImport.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PBImport.Location = New System.Drawing.Point(3, 4)
        Me.PBImport.Name = "PBImport"
        Me.PBImport.Size = New System.Drawing.Size(381, 23)
        Me.PBImport.TabIndex = 60
        Me.PBImport.Visible = False
        '
        'btnImportFile
        '
        Me.btnImportFile.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnImportFile.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnImportFile.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnImportFile.Location = New System.Drawing.Point(972, 2)
        Me.btnImportFile.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnImportFile.Name = "btnImportFile"
        Me.btnImportFile.Size = New System.Drawing.Size(85, 27)
        Me.btnImportFile.TabIndex = 59
        Me.btnImportFile.Text = "Importa"
        Me.btnImportFile.VisualStyleManager = Me.StileApplicazione
        '
        'AnagraficaTableAdapter
        '
        Me.AnagraficaTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AllegatiTableAdapter = Nothing
        Me.TableAdapterManager.AnagraficaTableAdapter = Me.AnagraficaTableAdapter
        Me.TableAdapterManager.AnomalieTableAdapter = Me.AnomalieTableAdapter
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DesvarTableAdapter = Nothing
        Me.TableAdapterManager.PacchiTableAdapter = Me.PacchiTableAdapter
        Me.TableAdapterManager.SediTableAdapter = Nothing
        Me.TableAdapterManager.TrasportiTableAdapter = Me.TrasportiTableAdapter
        Me.TableAdapterManager.UpdateOrder = Transport.TransportDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AnomalieTableAdapter
        '
        Me.AnomalieTableAdapter.ClearBeforeFill = True
        '
        'PacchiTableAdapter
        '
        Me.PacchiTableAdapter.ClearBeforeFill = True
        '
        'TrasportiTableAdapter
        '
        Me.TrasportiTableAdapter.ClearBeforeFill = True
        '
        'UiPanelManager1
        '
        Me.UiPanelManager1.AllowAutoHideAnimation = False
        Me.UiPanelManager1.AllowPanelDrag = False
        Me.UiPanelManager1.AllowPanelDrop = False
        Me.UiPanelManager1.AllowPanelResize = False
        Me.UiPanelManager1.ContainerControl = Me
        Me.UiPanelManager1.SplitterSize = 1
        Me.UiPanelManager1.VisualStyleManager = Me.StileApplicazione
        '
        'uiButtons
        '
        Me.uiButtons.Id = New System.Guid("678052ac-38ac-48b4-83c8-653c1eb14d7a")
        Me.UiPanelManager1.Panels.Add(Me.uiButtons)
        Me.uiMain.Id = New System.Guid("28273dc9-86b0-4072-aa74-8cfe2b8164fc")
        Me.UiPanelManager1.Panels.Add(Me.uiMain)
        Me.UiPanelManager1.BeginPanelInfo()
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("28273dc9-86b0-4072-aa74-8cfe2b8164fc"), Janus.Windows.UI.Dock.PanelDockStyle.Fill, New System.Drawing.Size(1062, 650), True)
        Me.UiPanelManager1.AddDockPanelInfo(New System.Guid("678052ac-38ac-48b4-83c8-653c1eb14d7a"), Janus.Windows.UI.Dock.PanelDockStyle.Bottom, New System.Drawing.Size(1062, 36), True)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("4a4ab358-6db8-4cb7-a947-2a59e5cd6241"), Janus.Windows.UI.Dock.PanelGroupStyle.Tab, True, New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("c2aa8f25-6ab9-487b-b519-4a39c9b5207e"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("42beb8fc-74ff-46a4-ac2d-454ef6034bd1"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("678052ac-38ac-48b4-83c8-653c1eb14d7a"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.AddFloatingPanelInfo(New System.Guid("28273dc9-86b0-4072-aa74-8cfe2b8164fc"), New System.Drawing.Point(-1, -1), New System.Drawing.Size(-1, -1), False)
        Me.UiPanelManager1.EndPanelInfo()
        '
        'uiButtons
        '
        Me.uiButtons.AllowResize = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiButtons.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiButtons.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiButtons.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiButtons.InnerAreaStyle = Janus.Windows.UI.Dock.PanelInnerAreaStyle.UseFormStyle
        Me.uiButtons.InnerContainer = Me.uiButtonsContainer
        Me.uiButtons.Location = New System.Drawing.Point(3, 653)
        Me.uiButtons.Name = "uiButtons"
        Me.uiButtons.Size = New System.Drawing.Size(1062, 36)
        Me.uiButtons.TabIndex = 4
        Me.uiButtons.Text = "Buttons"
        '
        'uiButtonsContainer
        '
        Me.uiButtonsContainer.Controls.Add(Me.btnAllega)
        Me.uiButtonsContainer.Controls.Add(Me.btnConferma)
        Me.uiButtonsContainer.Controls.Add(Me.btnConsegna)
        Me.uiButtonsContainer.Controls.Add(Me.btnSospendi)
        Me.uiButtonsContainer.Controls.Add(Me.PBImport)
        Me.uiButtonsContainer.Controls.Add(Me.btnImportFile)
        Me.uiButtonsContainer.Location = New System.Drawing.Point(1, 2)
        Me.uiButtonsContainer.Name = "uiButtonsContainer"
        Me.uiButtonsContainer.Size = New System.Drawing.Size(1060, 33)
        Me.uiButtonsContainer.TabIndex = 0
        '
        'btnAllega
        '
        Me.btnAllega.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAllega.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnAllega.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnAllega.Location = New System.Drawing.Point(604, 2)
        Me.btnAllega.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAllega.Name = "btnAllega"
        Me.btnAllega.Size = New System.Drawing.Size(86, 27)
        Me.btnAllega.TabIndex = 64
        Me.btnAllega.Text = "Allega File"
        Me.btnAllega.VisualStyleManager = Me.StileApplicazione
        '
        'btnConferma
        '
        Me.btnConferma.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConferma.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnConferma.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnConferma.Location = New System.Drawing.Point(880, 2)
        Me.btnConferma.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnConferma.Name = "btnConferma"
        Me.btnConferma.Size = New System.Drawing.Size(86, 27)
        Me.btnConferma.TabIndex = 63
        Me.btnConferma.Text = "Conferma"
        Me.btnConferma.VisualStyleManager = Me.StileApplicazione
        '
        'btnConsegna
        '
        Me.btnConsegna.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnConsegna.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnConsegna.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnConsegna.Location = New System.Drawing.Point(788, 2)
        Me.btnConsegna.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnConsegna.Name = "btnConsegna"
        Me.btnConsegna.Size = New System.Drawing.Size(86, 27)
        Me.btnConsegna.TabIndex = 62
        Me.btnConsegna.Text = "Consegna"
        Me.btnConsegna.VisualStyleManager = Me.StileApplicazione
        '
        'btnSospendi
        '
        Me.btnSospendi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSospendi.ImageHorizontalAlignment = Janus.Windows.EditControls.ImageHorizontalAlignment.Center
        Me.btnSospendi.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnSospendi.Location = New System.Drawing.Point(696, 2)
        Me.btnSospendi.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSospendi.Name = "btnSospendi"
        Me.btnSospendi.Size = New System.Drawing.Size(86, 27)
        Me.btnSospendi.TabIndex = 61
        Me.btnSospendi.Text = "Sospendi"
        Me.btnSospendi.VisualStyleManager = Me.StileApplicazione
        '
        'uiMain
        '
        Me.uiMain.AutoHideButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiMain.CaptionVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiMain.CloseButtonVisible = Janus.Windows.UI.InheritableBoolean.[False]
        Me.uiMain.InnerContainer = Me.uiMainContainer
        Me.uiMain.Location = New System.Drawing.Point(3, 3)
        Me.uiMain.Name = "uiMain"
        Me.uiMain.Size = New System.Drawing.Size(1062, 650)
        Me.uiMain.TabIndex = 4
        Me.uiMain.Text = "Main"
        '
        'uiMainContainer
        '
        Me.uiMainContainer.Controls.Add(Me.uiMainTab)
        Me.uiMainContainer.Location = New System.Drawing.Point(1, 1)
        Me.uiMainContainer.Name = "uiMainContainer"
        Me.uiMainContainer.Size = New System.Drawing.Size(1060, 648)
        Me.uiMainContainer.TabIndex = 0
        '
        'AllegatiBindingSource
        '
        Me.AllegatiBindingSource.DataMember = "Allegati"
        Me.AllegatiBindingSource.DataSource = Me.TransportDataSet
        '
        'AllegatiTableAdapter
        '
        Me.AllegatiTableAdapter.ClearBeforeFill = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1068, 692)
        Me.Controls.Add(Me.uiMain)
        Me.Controls.Add(Me.uiButtons)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Transport"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.uiMainTab, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiMainTab.ResumeLayout(False)
        Me.tabTrasporti.ResumeLayout(False)
        CType(Me.uiTrasporti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiTrasporti.ResumeLayout(False)
        Me.uiTRNuovo.ResumeLayout(False)
        CType(Me.UiGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox5.ResumeLayout(False)
        Me.UiGroupBox5.PerformLayout()
        CType(Me.TrasportiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TransportDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox3.ResumeLayout(False)
        Me.UiGroupBox3.PerformLayout()
        CType(Me.PannelloTrasporto, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PannelloTrasporto.ResumeLayout(False)
        Me.PannelloTrasporto.PerformLayout()
        CType(Me.UiGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UiGroupBox1.ResumeLayout(False)
        Me.UiGroupBox1.PerformLayout()
        Me.uiTRStorico.ResumeLayout(False)
        Me.uiTRStorico.PerformLayout()
        CType(Me.grdTrasporti, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabClienti.ResumeLayout(False)
        CType(Me.grdClienti, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnagraficaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPacchi.ResumeLayout(False)
        CType(Me.grdPacchi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PacchiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAnomalie.ResumeLayout(False)
        CType(Me.grdAnomalie, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AnomalieBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UiPanelManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.uiButtons, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiButtons.ResumeLayout(False)
        Me.uiButtonsContainer.ResumeLayout(False)
        CType(Me.uiMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.uiMain.ResumeLayout(False)
        Me.uiMainContainer.ResumeLayout(False)
        CType(Me.AllegatiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents StileApplicazione As Janus.Windows.Common.VisualStyleManager
    Friend WithEvents TransportDataSet As Transport.TransportDataSet
    Friend WithEvents AnagraficaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AnagraficaTableAdapter As Transport.TransportDataSetTableAdapters.AnagraficaTableAdapter
    Friend WithEvents TableAdapterManager As Transport.TransportDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TrasportiTableAdapter As Transport.TransportDataSetTableAdapters.TrasportiTableAdapter
    Friend WithEvents TrasportiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PacchiTableAdapter As Transport.TransportDataSetTableAdapters.PacchiTableAdapter
    Friend WithEvents PacchiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AnomalieTableAdapter As Transport.TransportDataSetTableAdapters.AnomalieTableAdapter
    Friend WithEvents AnomalieBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BottomToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents TopToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents RightToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents LeftToolStripPanel As System.Windows.Forms.ToolStripPanel
    Friend WithEvents ContentPanel As System.Windows.Forms.ToolStripContentPanel
    Friend WithEvents uiMainTab As Janus.Windows.UI.Tab.UITab
    Friend WithEvents tabTrasporti As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents uiTrasporti As Janus.Windows.UI.Tab.UITab
    Friend WithEvents uiTRNuovo As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents btnModifica As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnCancella As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnNuovo As Janus.Windows.EditControls.UIButton
    Friend WithEvents UiGroupBox5 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents DirettriceTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OperatoreConsegnaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataConsegnaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EmailContattoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxContattoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoContattoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ContattoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OrarioPrevistoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataPrevistaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents StatoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DataBollaDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents BollaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UiGroupBox3 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents NoteDestinatarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZonaDestinatarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RagSocDestinatarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailDestinatarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocalitaDestinatarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoDestinatarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoDestinatarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CapDestinatarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvDestinatarioTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PannelloTrasporto As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents NumeroTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RagSocAnagraficaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodiceAnagraficaTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UiGroupBox1 As Janus.Windows.EditControls.UIGroupBox
    Friend WithEvents NoteMittenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RagSocMittenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZonaMittenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LocalitaMittenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailMittenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IndirizzoMittenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TelefonoMittenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ProvMittenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CapMittenteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents uiTRStorico As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents grdTrasporti As Janus.Windows.GridEX.GridEX
    Friend WithEvents tabClienti As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents grdClienti As Janus.Windows.GridEX.GridEX
    Friend WithEvents tabPacchi As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents grdPacchi As Janus.Windows.GridEX.GridEX
    Friend WithEvents tabAnomalie As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents grdAnomalie As Janus.Windows.GridEX.GridEX
    Friend WithEvents btnSalva As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnImportFile As Janus.Windows.EditControls.UIButton
    Friend WithEvents PBImport As System.Windows.Forms.ProgressBar
    Friend WithEvents txtBarcode As System.Windows.Forms.TextBox
    Friend WithEvents UiPanelManager1 As Janus.Windows.UI.Dock.UIPanelManager
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnConferma As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnConsegna As Janus.Windows.EditControls.UIButton
    Friend WithEvents btnSospendi As Janus.Windows.EditControls.UIButton
    Friend WithEvents uiMain As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiMainContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents uiButtons As Janus.Windows.UI.Dock.UIPanel
    Friend WithEvents uiButtonsContainer As Janus.Windows.UI.Dock.UIPanelInnerContainer
    Friend WithEvents btnAllega As Janus.Windows.EditControls.UIButton
End Class
End Namespace
