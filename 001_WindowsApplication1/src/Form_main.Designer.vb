Partial Class Form_main
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Label_aktprüpfung_bemerkung As System.Windows.Forms.Label
        Dim Label_aktprüpfung_iabl As System.Windows.Forms.Label
        Dim Label_aktprüpfung_id As System.Windows.Forms.Label
        Dim Label_aktprüpfung_iers As System.Windows.Forms.Label
        Dim Label_aktprüpfung_Kunde As System.Windows.Forms.Label
        Dim Label_aktprüpfung_ma1 As System.Windows.Forms.Label
        Dim Label_aktprüpfung_ma2 As System.Windows.Forms.Label
        Dim Label_aktprüpfung_mohm As System.Windows.Forms.Label
        Dim Label_aktprüpfung_ohm As System.Windows.Forms.Label
        Dim Label_aktprüpfung_prüfdatum As System.Windows.Forms.Label
        Dim Label_aktprüpfung_prüfer As System.Windows.Forms.Label
        Dim Label_aktprüpfung_prüfgerät As System.Windows.Forms.Label
        Dim Label_aktprüpfung_prüfnorm As System.Windows.Forms.Label
        Dim Label_aktprüpfung_prüfungbestanden As System.Windows.Forms.Label
        Dim Label_aktprüpfung_prüfungsnr As System.Windows.Forms.Label
        Dim Label_aktprüpfung_riso As System.Windows.Forms.Label
        Dim Label_aktprüpfung_rpe As System.Windows.Forms.Label
        Dim Label_aktprüpfung_scanner As System.Windows.Forms.Label
        Dim Label_aktprüpfung_schutzklasse As System.Windows.Forms.Label
        Dim Label_aktprüpfung_sichtprüfung As System.Windows.Forms.Label
        Dim Label_aktprüpfung_Standort As System.Windows.Forms.Label
        Dim Label_firma_bemerkung As System.Windows.Forms.Label
        Dim Label_firma_fax As System.Windows.Forms.Label
        Dim Label_firma_id As System.Windows.Forms.Label
        Dim Label_firma_name As System.Windows.Forms.Label
        Dim Label_firma_plzort As System.Windows.Forms.Label
        Dim Label_firma_strasse As System.Windows.Forms.Label
        Dim Label_firma_telefon As System.Windows.Forms.Label
        Dim Label_prüfer_bemerkung As System.Windows.Forms.Label
        Dim Label_prüfer_id As System.Windows.Forms.Label
        Dim Label_prüfer_name As System.Windows.Forms.Label
        Dim Label_prüfgerät_bezeichnung As System.Windows.Forms.Label
        Dim Label_prüfgerät_id As System.Windows.Forms.Label
        Dim Label_prüfgerät_kalibrierdatum As System.Windows.Forms.Label
        Dim Label_prüfgerät_seriennummer As System.Windows.Forms.Label
        Dim Label_prüfgerät_swversion As System.Windows.Forms.Label
        Dim Label_prüfgerät_typ As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_main))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton_menü_speichern = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_menü_beenden = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_menü_VDETester = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_menü_datenholen = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem_Datei = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_speichern = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ImportToolStripMenuItem_Import = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_export = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_druckeinstellung = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_beenden = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_ansicht = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_stammdaten = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_firma = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_prüfer = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_prüfgerät = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_kunden = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_prüfling = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_prüfung = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_extra = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_VDEtester = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_datenholen = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_optionen = New System.Windows.Forms.ToolStripMenuItem()
        Me.SpracheToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_hilfe = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_über = New System.Windows.Forms.ToolStripMenuItem()
        Me.VDETesterSuchenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenVonVDETesterHolenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DatenbankToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel_db = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel8 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel_stat = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar_save = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel6 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage_stammdaten = New System.Windows.Forms.TabPage()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage_firma = New System.Windows.Forms.TabPage()
        Me.Panel_firma = New System.Windows.Forms.Panel()
        Me.Label_Module1_atPort = New System.Windows.Forms.Label()
        Me.Label_Module1_error = New System.Windows.Forms.Label()
        Me.Label_firma_id1 = New System.Windows.Forms.Label()
        Me.FirmaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TvtdbDataSet = New WindowsApplication1.tvtdbDataSet()
        Me.DataGridView_firma_id = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Version = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button_firma_logoladen = New System.Windows.Forms.Button()
        Me.PictureBox_firma_logo = New System.Windows.Forms.PictureBox()
        Me.TextBox_firma_bemerkung = New System.Windows.Forms.TextBox()
        Me.TextBox_firma_fax = New System.Windows.Forms.TextBox()
        Me.TextBox_firma_telefon = New System.Windows.Forms.TextBox()
        Me.TextBox_firma_ort = New System.Windows.Forms.TextBox()
        Me.TextBox_firma_plz = New System.Windows.Forms.TextBox()
        Me.TextBox_firma_strasse = New System.Windows.Forms.TextBox()
        Me.TextBox_firma_name = New System.Windows.Forms.TextBox()
        Me.BindingNavigator_firma = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem_firma = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem_firma = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem_firma = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem_firma = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem_firma = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem_firma = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_firma_add = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_firma_löschen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabPage_prüfer = New System.Windows.Forms.TabPage()
        Me.Panel_prüfer = New System.Windows.Forms.Panel()
        Me.DataGridView_prüfer = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrüferBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label_prüfer_id1 = New System.Windows.Forms.Label()
        Me.TextBox_prüfer_bemerkung = New System.Windows.Forms.TextBox()
        Me.TextBox_prüfer_name = New System.Windows.Forms.TextBox()
        Me.BindingNavigator_prüfer = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem_prüfer = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem_prüfer = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem_prüfer = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem_prüfer = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem_prüfer = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem_prüfer = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator17 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_prüfer_add = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_prüfer_löschen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_prüfer_übernehmen = New System.Windows.Forms.ToolStripButton()
        Me.TabPage_kunden = New System.Windows.Forms.TabPage()
        Me.Label_max7prüfungen = New System.Windows.Forms.Label()
        Me.Label_keineprüfungausgewählt = New System.Windows.Forms.Label()
        Me.Label_unbekannt = New System.Windows.Forms.Label()
        Me.Label_prüflingfehlt = New System.Windows.Forms.Label()
        Me.Label_keineprüfung = New System.Windows.Forms.Label()
        Me.Label_prüfintervall = New System.Windows.Forms.Label()
        Me.Label_nichtbestanden = New System.Windows.Forms.Label()
        Me.Label_bestanden = New System.Windows.Forms.Label()
        Me.Label_keinescannernr2 = New System.Windows.Forms.Label()
        Me.Label_keinescannernr = New System.Windows.Forms.Label()
        Me.Label_scannereintragen = New System.Windows.Forms.Label()
        Me.Label_prüflingwählen = New System.Windows.Forms.Label()
        Me.Label_keinprüfling = New System.Windows.Forms.Label()
        Me.Label_fehlersk_2 = New System.Windows.Forms.Label()
        Me.Label_fehlersk_1 = New System.Windows.Forms.Label()
        Me.Label_SKübernehmen = New System.Windows.Forms.Label()
        Me.Label_prüfgerätnichtgefunden = New System.Windows.Forms.Label()
        Me.Label_prüfgerätwählen = New System.Windows.Forms.Label()
        Me.Label_prüferwählen = New System.Windows.Forms.Label()
        Me.Label_keinprüfer = New System.Windows.Forms.Label()
        Me.Label_Kundenichtvorhanden = New System.Windows.Forms.Label()
        Me.Label_kundeauswaehlen = New System.Windows.Forms.Label()
        Me.Label_eingeben = New System.Windows.Forms.Label()
        Me.Label_nichtgefunden = New System.Windows.Forms.Label()
        Me.Label_abgesteckt = New System.Windows.Forms.Label()
        Me.Label_suche = New System.Windows.Forms.Label()
        Me.Label_löschensicher = New System.Windows.Forms.Label()
        Me.Label_Firmennameeingeben = New System.Windows.Forms.Label()
        Me.Label_Bereit = New System.Windows.Forms.Label()
        Me.Label_speichern = New System.Windows.Forms.Label()
        Me.Label_DBerror = New System.Windows.Forms.Label()
        Me.Label_holen = New System.Windows.Forms.Label()
        Me.Label_nächsten = New System.Windows.Forms.Label()
        Me.Label_suchen = New System.Windows.Forms.Label()
        Me.Label_Branding_description = New System.Windows.Forms.Label()
        Me.DataGridView_kunde = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Info = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigator_kunde = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel_kunde_anzahl = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton_kunde_movefirst = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_kunde_movevorher = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripTextBox__kunde_aktuelleposition = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_kunde_movenächste = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_kunde_moveletzter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_kunde_add = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_kunde_löschen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_kunden_filter = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripComboBox_kunde_filter = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripTextBox_kunde_filter = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripButton_kunden_übernehmen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabPage_prüfgerät = New System.Windows.Forms.TabPage()
        Me.DataGridView_prüfgerät = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewImageColumn1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.PrüfgerätBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KalibrierdatumTextBox = New System.Windows.Forms.TextBox()
        Me.IDLabel4 = New System.Windows.Forms.Label()
        Me.SeriennummerTextBox = New System.Windows.Forms.TextBox()
        Me.SW_VersionTextBox = New System.Windows.Forms.TextBox()
        Me.TypTextBox = New System.Windows.Forms.TextBox()
        Me.BezeichnungTextBox = New System.Windows.Forms.TextBox()
        Me.PictureBox_prüfgerät = New System.Windows.Forms.PictureBox()
        Me.BindingNavigator_prüfgerät = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem_prüfgerät = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem_prüfgerät = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem_prüfgerät = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator18 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem_prüfgerät = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem_prüfgerät = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem_prüfgerät = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator20 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_prüfgerät_vdetestersuchen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_prüfgerät_löschen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_prüfgerät_übernehmen = New System.Windows.Forms.ToolStripButton()
        Me.TabPage_prüflinge = New System.Windows.Forms.TabPage()
        Me.DataGridView_prüfling = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SKMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SKIIIToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrüflingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrüflingBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Prüfling_add_btn = New System.Windows.Forms.ToolStripButton()
        Me.PrüflinglöschenBtn = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.Übernehmen_Pl_btn = New System.Windows.Forms.ToolStripButton()
        Me.TabPage_prüfung = New System.Windows.Forms.TabPage()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage_aktprüfung = New System.Windows.Forms.TabPage()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.TextBox_aktprüpfung_Standort = New System.Windows.Forms.TextBox()
        Me.TextBox_aktprüpfung_scanner = New System.Windows.Forms.TextBox()
        Me.Label_aktprüpfung_patientenableitstrom = New System.Windows.Forms.Label()
        Me.Label_aktprüpfung_geraeteableitstrom = New System.Windows.Forms.Label()
        Me.Label_aktprüpfung_warnung = New System.Windows.Forms.Label()
        Me.RISO_200_TextBox = New System.Windows.Forms.TextBox()
        Me.Label_aktprüpfung_ergebnis1 = New System.Windows.Forms.Label()
        Me.CheckBox_aktprüpfung_ergebnisok = New System.Windows.Forms.CheckBox()
        Me.PrüfungBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckBox_aktprüpfung_funktionsprüfungok = New System.Windows.Forms.CheckBox()
        Me.CheckBox_aktprüpfung_sichtprüfungok = New System.Windows.Forms.CheckBox()
        Me.IDTextBox = New System.Windows.Forms.TextBox()
        Me.PrüfungBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorMoveFirstItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem2 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_aktprüfung_datenholen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_aktprüfung_prüfunglöschen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_aktprüfung_prüfbericht = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripButton_druckvorschau = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_druck = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrüfnummerTextBox = New System.Windows.Forms.TextBox()
        Me.Label_aktprüpfung_grenzwerte = New System.Windows.Forms.Label()
        Me.Label_aktprüpfung_messwerte = New System.Windows.Forms.Label()
        Me.ScannerTextBox = New System.Windows.Forms.TextBox()
        Me.NormTextBox = New System.Windows.Forms.TextBox()
        Me.SKTextBox = New System.Windows.Forms.TextBox()
        Me.Prüfling_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Prüfgerät_ändern_Btn = New System.Windows.Forms.Button()
        Me.Prüfgerät_IDTextBox = New System.Windows.Forms.TextBox()
        Me.PrüferTextBox = New System.Windows.Forms.TextBox()
        Me.KundeTextBox = New System.Windows.Forms.TextBox()
        Me.PrüflingTextBox = New System.Windows.Forms.TextBox()
        Me.Prüfer_IDTextBox = New System.Windows.Forms.TextBox()
        Me.Prüfling_ändern_btn = New System.Windows.Forms.Button()
        Me.Prüfer_ändern = New System.Windows.Forms.Button()
        Me.Label_aktprüpfung_ergebnis = New System.Windows.Forms.Label()
        Me.Label_aktprüpfung_prüfling = New System.Windows.Forms.Label()
        Me.I_ABLGWTextBox = New System.Windows.Forms.TextBox()
        Me.I_ERSGWTextBox = New System.Windows.Forms.TextBox()
        Me.R_ISOGWTextBox = New System.Windows.Forms.TextBox()
        Me.R_PEGWTextBox = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.I_ABLTextBox = New System.Windows.Forms.TextBox()
        Me.I_ERSTextBox = New System.Windows.Forms.TextBox()
        Me.R_ISOTextBox = New System.Windows.Forms.TextBox()
        Me.R_PETextBox = New System.Windows.Forms.TextBox()
        Me.TextBox_aktprüpfung_bemerkung = New System.Windows.Forms.TextBox()
        Me.PrüfdatumDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.PrüfgerätTextBox = New System.Windows.Forms.TextBox()
        Me.TabPage_übersicht = New System.Windows.Forms.TabPage()
        Me.Prüfung_ÜbersichtDataGridView = New System.Windows.Forms.DataGridView()
        Me.Seriendruck = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PrüfNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prüfling = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kunde = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prüfdatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prüfung = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Prüfnorm = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prüfer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bemerkung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prüfling_Hersteller = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prüfling_Seriennummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prüfling_Schutzklasse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prüfling_Scannernummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prüfling_Standort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prüfling_Prüfintervall = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.anwendenBtn = New System.Windows.Forms.Button()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.IDLabel9 = New System.Windows.Forms.Label()
        Me.IDLabel8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PrüfungUebersichtBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.ToolStripLabel4 = New System.Windows.Forms.ToolStripLabel()
        Me.SeriendruckVorschauButton = New System.Windows.Forms.ToolStripButton()
        Me.SeriendruckDruckButton = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel3 = New System.Windows.Forms.ToolStripLabel()
        Me.SeriendruckAnzahlLabel = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton_allemarkieren = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton_markierungaufheben = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrüfungÜbersichtFilterBtn = New System.Windows.Forms.ToolStripButton()
        Me.PrüfungDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Prüfungsnummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FirmaTableAdapter = New WindowsApplication1.tvtdbDataSetTableAdapters.FirmaTableAdapter()
        Me.PrüferTableAdapter = New WindowsApplication1.tvtdbDataSetTableAdapters.PrüferTableAdapter()
        Me.KundeTableAdapter = New WindowsApplication1.tvtdbDataSetTableAdapters.KundeTableAdapter()
        Me.IDTableAdapter = New WindowsApplication1.tvtdbDataSetTableAdapters.IDTableAdapter()
        Me.PrüfgerätTableAdapter = New WindowsApplication1.tvtdbDataSetTableAdapters.PrüfgerätTableAdapter()
        Me.PrüflingTableAdapter = New WindowsApplication1.tvtdbDataSetTableAdapters.PrüflingTableAdapter()
        Me.PrüfungTableAdapter = New WindowsApplication1.tvtdbDataSetTableAdapters.PrüfungTableAdapter()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Label_aktprüpfung_prüfer = New System.Windows.Forms.Label()
        Label_prüfer_name = New System.Windows.Forms.Label()
        Label_prüfer_bemerkung = New System.Windows.Forms.Label()
        Label_firma_name = New System.Windows.Forms.Label()
        Label_firma_strasse = New System.Windows.Forms.Label()
        Label_firma_plzort = New System.Windows.Forms.Label()
        Label_firma_telefon = New System.Windows.Forms.Label()
        Label_firma_fax = New System.Windows.Forms.Label()
        Label_firma_bemerkung = New System.Windows.Forms.Label()
        Label_aktprüpfung_prüfgerät = New System.Windows.Forms.Label()
        Label_aktprüpfung_prüfdatum = New System.Windows.Forms.Label()
        Label_aktprüpfung_bemerkung = New System.Windows.Forms.Label()
        Label_aktprüpfung_rpe = New System.Windows.Forms.Label()
        Label_aktprüpfung_riso = New System.Windows.Forms.Label()
        Label_aktprüpfung_iers = New System.Windows.Forms.Label()
        Label_aktprüpfung_iabl = New System.Windows.Forms.Label()
        Label_aktprüpfung_sichtprüfung = New System.Windows.Forms.Label()
        Label_aktprüpfung_prüfungbestanden = New System.Windows.Forms.Label()
        Label_prüfgerät_bezeichnung = New System.Windows.Forms.Label()
        Label_prüfgerät_typ = New System.Windows.Forms.Label()
        Label_prüfgerät_swversion = New System.Windows.Forms.Label()
        Label_prüfgerät_kalibrierdatum = New System.Windows.Forms.Label()
        Label_prüfgerät_seriennummer = New System.Windows.Forms.Label()
        Label_prüfgerät_id = New System.Windows.Forms.Label()
        Label_firma_id = New System.Windows.Forms.Label()
        Label_prüfer_id = New System.Windows.Forms.Label()
        Label_aktprüpfung_prüfnorm = New System.Windows.Forms.Label()
        Label_aktprüpfung_ohm = New System.Windows.Forms.Label()
        Label_aktprüpfung_mohm = New System.Windows.Forms.Label()
        Label_aktprüpfung_ma1 = New System.Windows.Forms.Label()
        Label_aktprüpfung_ma2 = New System.Windows.Forms.Label()
        Label_aktprüpfung_prüfungsnr = New System.Windows.Forms.Label()
        Label_aktprüpfung_Kunde = New System.Windows.Forms.Label()
        Label_aktprüpfung_schutzklasse = New System.Windows.Forms.Label()
        Label_aktprüpfung_id = New System.Windows.Forms.Label()
        Label_aktprüpfung_scanner = New System.Windows.Forms.Label()
        Label_aktprüpfung_Standort = New System.Windows.Forms.Label()
        Me.ToolStrip.SuspendLayout()
        Me.MenuStrip.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage_stammdaten.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage_firma.SuspendLayout()
        Me.Panel_firma.SuspendLayout()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TvtdbDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView_firma_id, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.IDBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_firma_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator_firma, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_firma.SuspendLayout()
        Me.TabPage_prüfer.SuspendLayout()
        Me.Panel_prüfer.SuspendLayout()
        CType(Me.DataGridView_prüfer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrüferBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator_prüfer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_prüfer.SuspendLayout()
        Me.TabPage_kunden.SuspendLayout()
        CType(Me.DataGridView_kunde, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KundeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator_kunde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_kunde.SuspendLayout()
        Me.TabPage_prüfgerät.SuspendLayout()
        CType(Me.DataGridView_prüfgerät, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrüfgerätBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_prüfgerät, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator_prüfgerät, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator_prüfgerät.SuspendLayout()
        Me.TabPage_prüflinge.SuspendLayout()
        CType(Me.DataGridView_prüfling, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SKMenuStrip.SuspendLayout()
        CType(Me.PrüflingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrüflingBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrüflingBindingNavigator.SuspendLayout()
        Me.TabPage_prüfung.SuspendLayout()
        Me.TabControl3.SuspendLayout()
        Me.TabPage_aktprüfung.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PrüfungBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrüfungBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrüfungBindingNavigator.SuspendLayout()
        Me.TabPage_übersicht.SuspendLayout()
        CType(Me.Prüfung_ÜbersichtDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PrüfungUebersichtBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrüfungUebersichtBindingNavigator.SuspendLayout()
        CType(Me.PrüfungDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_aktprüpfung_prüfer
        '
        resources.ApplyResources(Label_aktprüpfung_prüfer, "Label_aktprüpfung_prüfer")
        Label_aktprüpfung_prüfer.Name = "Label_aktprüpfung_prüfer"
        '
        'Label_prüfer_name
        '
        resources.ApplyResources(Label_prüfer_name, "Label_prüfer_name")
        Label_prüfer_name.Name = "Label_prüfer_name"
        '
        'Label_prüfer_bemerkung
        '
        resources.ApplyResources(Label_prüfer_bemerkung, "Label_prüfer_bemerkung")
        Label_prüfer_bemerkung.Name = "Label_prüfer_bemerkung"
        '
        'Label_firma_name
        '
        resources.ApplyResources(Label_firma_name, "Label_firma_name")
        Label_firma_name.Name = "Label_firma_name"
        '
        'Label_firma_strasse
        '
        resources.ApplyResources(Label_firma_strasse, "Label_firma_strasse")
        Label_firma_strasse.Name = "Label_firma_strasse"
        '
        'Label_firma_plzort
        '
        resources.ApplyResources(Label_firma_plzort, "Label_firma_plzort")
        Label_firma_plzort.Name = "Label_firma_plzort"
        '
        'Label_firma_telefon
        '
        resources.ApplyResources(Label_firma_telefon, "Label_firma_telefon")
        Label_firma_telefon.Name = "Label_firma_telefon"
        '
        'Label_firma_fax
        '
        resources.ApplyResources(Label_firma_fax, "Label_firma_fax")
        Label_firma_fax.Name = "Label_firma_fax"
        '
        'Label_firma_bemerkung
        '
        resources.ApplyResources(Label_firma_bemerkung, "Label_firma_bemerkung")
        Label_firma_bemerkung.Name = "Label_firma_bemerkung"
        '
        'Label_aktprüpfung_prüfgerät
        '
        resources.ApplyResources(Label_aktprüpfung_prüfgerät, "Label_aktprüpfung_prüfgerät")
        Label_aktprüpfung_prüfgerät.Name = "Label_aktprüpfung_prüfgerät"
        '
        'Label_aktprüpfung_prüfdatum
        '
        resources.ApplyResources(Label_aktprüpfung_prüfdatum, "Label_aktprüpfung_prüfdatum")
        Label_aktprüpfung_prüfdatum.Name = "Label_aktprüpfung_prüfdatum"
        '
        'Label_aktprüpfung_bemerkung
        '
        resources.ApplyResources(Label_aktprüpfung_bemerkung, "Label_aktprüpfung_bemerkung")
        Label_aktprüpfung_bemerkung.Name = "Label_aktprüpfung_bemerkung"
        '
        'Label_aktprüpfung_rpe
        '
        resources.ApplyResources(Label_aktprüpfung_rpe, "Label_aktprüpfung_rpe")
        Label_aktprüpfung_rpe.Name = "Label_aktprüpfung_rpe"
        '
        'Label_aktprüpfung_riso
        '
        resources.ApplyResources(Label_aktprüpfung_riso, "Label_aktprüpfung_riso")
        Label_aktprüpfung_riso.Name = "Label_aktprüpfung_riso"
        '
        'Label_aktprüpfung_iers
        '
        resources.ApplyResources(Label_aktprüpfung_iers, "Label_aktprüpfung_iers")
        Label_aktprüpfung_iers.Name = "Label_aktprüpfung_iers"
        '
        'Label_aktprüpfung_iabl
        '
        resources.ApplyResources(Label_aktprüpfung_iabl, "Label_aktprüpfung_iabl")
        Label_aktprüpfung_iabl.Name = "Label_aktprüpfung_iabl"
        '
        'Label_aktprüpfung_sichtprüfung
        '
        resources.ApplyResources(Label_aktprüpfung_sichtprüfung, "Label_aktprüpfung_sichtprüfung")
        Label_aktprüpfung_sichtprüfung.Name = "Label_aktprüpfung_sichtprüfung"
        '
        'Label_aktprüpfung_prüfungbestanden
        '
        resources.ApplyResources(Label_aktprüpfung_prüfungbestanden, "Label_aktprüpfung_prüfungbestanden")
        Label_aktprüpfung_prüfungbestanden.Name = "Label_aktprüpfung_prüfungbestanden"
        '
        'Label_prüfgerät_bezeichnung
        '
        resources.ApplyResources(Label_prüfgerät_bezeichnung, "Label_prüfgerät_bezeichnung")
        Label_prüfgerät_bezeichnung.Name = "Label_prüfgerät_bezeichnung"
        '
        'Label_prüfgerät_typ
        '
        resources.ApplyResources(Label_prüfgerät_typ, "Label_prüfgerät_typ")
        Label_prüfgerät_typ.Name = "Label_prüfgerät_typ"
        '
        'Label_prüfgerät_swversion
        '
        resources.ApplyResources(Label_prüfgerät_swversion, "Label_prüfgerät_swversion")
        Label_prüfgerät_swversion.Name = "Label_prüfgerät_swversion"
        '
        'Label_prüfgerät_kalibrierdatum
        '
        resources.ApplyResources(Label_prüfgerät_kalibrierdatum, "Label_prüfgerät_kalibrierdatum")
        Label_prüfgerät_kalibrierdatum.Name = "Label_prüfgerät_kalibrierdatum"
        '
        'Label_prüfgerät_seriennummer
        '
        resources.ApplyResources(Label_prüfgerät_seriennummer, "Label_prüfgerät_seriennummer")
        Label_prüfgerät_seriennummer.Name = "Label_prüfgerät_seriennummer"
        '
        'Label_prüfgerät_id
        '
        resources.ApplyResources(Label_prüfgerät_id, "Label_prüfgerät_id")
        Label_prüfgerät_id.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Label_prüfgerät_id.Name = "Label_prüfgerät_id"
        '
        'Label_firma_id
        '
        resources.ApplyResources(Label_firma_id, "Label_firma_id")
        Label_firma_id.Name = "Label_firma_id"
        '
        'Label_prüfer_id
        '
        resources.ApplyResources(Label_prüfer_id, "Label_prüfer_id")
        Label_prüfer_id.Name = "Label_prüfer_id"
        '
        'Label_aktprüpfung_prüfnorm
        '
        resources.ApplyResources(Label_aktprüpfung_prüfnorm, "Label_aktprüpfung_prüfnorm")
        Label_aktprüpfung_prüfnorm.Name = "Label_aktprüpfung_prüfnorm"
        '
        'Label_aktprüpfung_ohm
        '
        resources.ApplyResources(Label_aktprüpfung_ohm, "Label_aktprüpfung_ohm")
        Label_aktprüpfung_ohm.Name = "Label_aktprüpfung_ohm"
        '
        'Label_aktprüpfung_mohm
        '
        resources.ApplyResources(Label_aktprüpfung_mohm, "Label_aktprüpfung_mohm")
        Label_aktprüpfung_mohm.Name = "Label_aktprüpfung_mohm"
        '
        'Label_aktprüpfung_ma1
        '
        resources.ApplyResources(Label_aktprüpfung_ma1, "Label_aktprüpfung_ma1")
        Label_aktprüpfung_ma1.Name = "Label_aktprüpfung_ma1"
        '
        'Label_aktprüpfung_ma2
        '
        resources.ApplyResources(Label_aktprüpfung_ma2, "Label_aktprüpfung_ma2")
        Label_aktprüpfung_ma2.Name = "Label_aktprüpfung_ma2"
        '
        'Label_aktprüpfung_prüfungsnr
        '
        resources.ApplyResources(Label_aktprüpfung_prüfungsnr, "Label_aktprüpfung_prüfungsnr")
        Label_aktprüpfung_prüfungsnr.Name = "Label_aktprüpfung_prüfungsnr"
        '
        'Label_aktprüpfung_Kunde
        '
        resources.ApplyResources(Label_aktprüpfung_Kunde, "Label_aktprüpfung_Kunde")
        Label_aktprüpfung_Kunde.Name = "Label_aktprüpfung_Kunde"
        '
        'Label_aktprüpfung_schutzklasse
        '
        resources.ApplyResources(Label_aktprüpfung_schutzklasse, "Label_aktprüpfung_schutzklasse")
        Label_aktprüpfung_schutzklasse.Name = "Label_aktprüpfung_schutzklasse"
        '
        'Label_aktprüpfung_id
        '
        resources.ApplyResources(Label_aktprüpfung_id, "Label_aktprüpfung_id")
        Label_aktprüpfung_id.Name = "Label_aktprüpfung_id"
        '
        'Label_aktprüpfung_scanner
        '
        resources.ApplyResources(Label_aktprüpfung_scanner, "Label_aktprüpfung_scanner")
        Label_aktprüpfung_scanner.Name = "Label_aktprüpfung_scanner"
        '
        'Label_aktprüpfung_Standort
        '
        resources.ApplyResources(Label_aktprüpfung_Standort, "Label_aktprüpfung_Standort")
        Label_aktprüpfung_Standort.Name = "Label_aktprüpfung_Standort"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_menü_speichern, Me.ToolStripButton_menü_beenden, Me.toolStripSeparator, Me.ToolStripButton_menü_VDETester, Me.ToolStripButton_menü_datenholen})
        resources.ApplyResources(Me.ToolStrip, "ToolStrip")
        Me.ToolStrip.Name = "ToolStrip"
        '
        'ToolStripButton_menü_speichern
        '
        Me.ToolStripButton_menü_speichern.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_menü_speichern.Image = My.Resources.Resources.disk
        resources.ApplyResources(Me.ToolStripButton_menü_speichern, "ToolStripButton_menü_speichern")
        Me.ToolStripButton_menü_speichern.Name = "ToolStripButton_menü_speichern"
        '
        'ToolStripButton_menü_beenden
        '
        Me.ToolStripButton_menü_beenden.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_menü_beenden.Image = My.Resources.Resources.door_in
        resources.ApplyResources(Me.ToolStripButton_menü_beenden, "ToolStripButton_menü_beenden")
        Me.ToolStripButton_menü_beenden.Name = "ToolStripButton_menü_beenden"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.Name = "toolStripSeparator"
        resources.ApplyResources(Me.toolStripSeparator, "toolStripSeparator")
        '
        'ToolStripButton_menü_VDETester
        '
        resources.ApplyResources(Me.ToolStripButton_menü_VDETester, "ToolStripButton_menü_VDETester")
        Me.ToolStripButton_menü_VDETester.Name = "ToolStripButton_menü_VDETester"
        '
        'ToolStripButton_menü_datenholen
        '
        Me.ToolStripButton_menü_datenholen.Image = My.Resources.Resources.bullet_go
        resources.ApplyResources(Me.ToolStripButton_menü_datenholen, "ToolStripButton_menü_datenholen")
        Me.ToolStripButton_menü_datenholen.Name = "ToolStripButton_menü_datenholen"
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Datei, Me.ToolStripMenuItem_ansicht, Me.ToolStripMenuItem_extra, Me.ToolStripMenuItem_hilfe})
        resources.ApplyResources(Me.MenuStrip, "MenuStrip")
        Me.MenuStrip.Name = "MenuStrip"
        '
        'ToolStripMenuItem_Datei
        '
        Me.ToolStripMenuItem_Datei.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_speichern, Me.ToolStripSeparator4, Me.ImportToolStripMenuItem_Import, Me.ToolStripMenuItem_export, Me.ToolStripSeparator8, Me.ToolStripMenuItem_druckeinstellung, Me.ToolStripSeparator9, Me.ToolStripMenuItem_beenden})
        Me.ToolStripMenuItem_Datei.Name = "ToolStripMenuItem_Datei"
        resources.ApplyResources(Me.ToolStripMenuItem_Datei, "ToolStripMenuItem_Datei")
        '
        'ToolStripMenuItem_speichern
        '
        Me.ToolStripMenuItem_speichern.Image = My.Resources.Resources.disk
        Me.ToolStripMenuItem_speichern.Name = "ToolStripMenuItem_speichern"
        resources.ApplyResources(Me.ToolStripMenuItem_speichern, "ToolStripMenuItem_speichern")
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'ImportToolStripMenuItem_Import
        '
        Me.ImportToolStripMenuItem_Import.Name = "ImportToolStripMenuItem_Import"
        resources.ApplyResources(Me.ImportToolStripMenuItem_Import, "ImportToolStripMenuItem_Import")
        '
        'ToolStripMenuItem_export
        '
        Me.ToolStripMenuItem_export.Name = "ToolStripMenuItem_export"
        resources.ApplyResources(Me.ToolStripMenuItem_export, "ToolStripMenuItem_export")
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'ToolStripMenuItem_druckeinstellung
        '
        Me.ToolStripMenuItem_druckeinstellung.Image = My.Resources.Resources.printer
        Me.ToolStripMenuItem_druckeinstellung.Name = "ToolStripMenuItem_druckeinstellung"
        resources.ApplyResources(Me.ToolStripMenuItem_druckeinstellung, "ToolStripMenuItem_druckeinstellung")
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'ToolStripMenuItem_beenden
        '
        Me.ToolStripMenuItem_beenden.Image = My.Resources.Resources.door_in
        Me.ToolStripMenuItem_beenden.Name = "ToolStripMenuItem_beenden"
        resources.ApplyResources(Me.ToolStripMenuItem_beenden, "ToolStripMenuItem_beenden")
        '
        'ToolStripMenuItem_ansicht
        '
        Me.ToolStripMenuItem_ansicht.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_stammdaten, Me.ToolStripMenuItem_prüfling, Me.ToolStripMenuItem_prüfung})
        Me.ToolStripMenuItem_ansicht.Name = "ToolStripMenuItem_ansicht"
        resources.ApplyResources(Me.ToolStripMenuItem_ansicht, "ToolStripMenuItem_ansicht")
        '
        'ToolStripMenuItem_stammdaten
        '
        Me.ToolStripMenuItem_stammdaten.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_firma, Me.ToolStripMenuItem_prüfer, Me.ToolStripMenuItem_prüfgerät, Me.ToolStripMenuItem_kunden})
        Me.ToolStripMenuItem_stammdaten.Name = "ToolStripMenuItem_stammdaten"
        resources.ApplyResources(Me.ToolStripMenuItem_stammdaten, "ToolStripMenuItem_stammdaten")
        '
        'ToolStripMenuItem_firma
        '
        Me.ToolStripMenuItem_firma.Name = "ToolStripMenuItem_firma"
        resources.ApplyResources(Me.ToolStripMenuItem_firma, "ToolStripMenuItem_firma")
        '
        'ToolStripMenuItem_prüfer
        '
        Me.ToolStripMenuItem_prüfer.Name = "ToolStripMenuItem_prüfer"
        resources.ApplyResources(Me.ToolStripMenuItem_prüfer, "ToolStripMenuItem_prüfer")
        '
        'ToolStripMenuItem_prüfgerät
        '
        Me.ToolStripMenuItem_prüfgerät.Name = "ToolStripMenuItem_prüfgerät"
        resources.ApplyResources(Me.ToolStripMenuItem_prüfgerät, "ToolStripMenuItem_prüfgerät")
        '
        'ToolStripMenuItem_kunden
        '
        Me.ToolStripMenuItem_kunden.Name = "ToolStripMenuItem_kunden"
        resources.ApplyResources(Me.ToolStripMenuItem_kunden, "ToolStripMenuItem_kunden")
        '
        'ToolStripMenuItem_prüfling
        '
        Me.ToolStripMenuItem_prüfling.Name = "ToolStripMenuItem_prüfling"
        resources.ApplyResources(Me.ToolStripMenuItem_prüfling, "ToolStripMenuItem_prüfling")
        '
        'ToolStripMenuItem_prüfung
        '
        Me.ToolStripMenuItem_prüfung.Name = "ToolStripMenuItem_prüfung"
        resources.ApplyResources(Me.ToolStripMenuItem_prüfung, "ToolStripMenuItem_prüfung")
        '
        'ToolStripMenuItem_extra
        '
        Me.ToolStripMenuItem_extra.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_VDEtester, Me.ToolStripMenuItem_datenholen, Me.ToolStripMenuItem_optionen, Me.SpracheToolStripMenuItem})
        Me.ToolStripMenuItem_extra.Name = "ToolStripMenuItem_extra"
        resources.ApplyResources(Me.ToolStripMenuItem_extra, "ToolStripMenuItem_extra")
        '
        'ToolStripMenuItem_VDEtester
        '
        Me.ToolStripMenuItem_VDEtester.Name = "ToolStripMenuItem_VDEtester"
        resources.ApplyResources(Me.ToolStripMenuItem_VDEtester, "ToolStripMenuItem_VDEtester")
        '
        'ToolStripMenuItem_datenholen
        '
        Me.ToolStripMenuItem_datenholen.Name = "ToolStripMenuItem_datenholen"
        resources.ApplyResources(Me.ToolStripMenuItem_datenholen, "ToolStripMenuItem_datenholen")
        '
        'ToolStripMenuItem_optionen
        '
        Me.ToolStripMenuItem_optionen.Name = "ToolStripMenuItem_optionen"
        resources.ApplyResources(Me.ToolStripMenuItem_optionen, "ToolStripMenuItem_optionen")
        '
        'SpracheToolStripMenuItem
        '
        Me.SpracheToolStripMenuItem.Name = "SpracheToolStripMenuItem"
        resources.ApplyResources(Me.SpracheToolStripMenuItem, "SpracheToolStripMenuItem")
        '
        'ToolStripMenuItem_hilfe
        '
        Me.ToolStripMenuItem_hilfe.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_über})
        Me.ToolStripMenuItem_hilfe.Name = "ToolStripMenuItem_hilfe"
        resources.ApplyResources(Me.ToolStripMenuItem_hilfe, "ToolStripMenuItem_hilfe")
        '
        'ToolStripMenuItem_über
        '
        Me.ToolStripMenuItem_über.Image = My.Resources.Resources.information
        Me.ToolStripMenuItem_über.Name = "ToolStripMenuItem_über"
        resources.ApplyResources(Me.ToolStripMenuItem_über, "ToolStripMenuItem_über")
        '
        'VDETesterSuchenToolStripMenuItem
        '
        Me.VDETesterSuchenToolStripMenuItem.Name = "VDETesterSuchenToolStripMenuItem"
        resources.ApplyResources(Me.VDETesterSuchenToolStripMenuItem, "VDETesterSuchenToolStripMenuItem")
        '
        'DatenVonVDETesterHolenToolStripMenuItem
        '
        Me.DatenVonVDETesterHolenToolStripMenuItem.Name = "DatenVonVDETesterHolenToolStripMenuItem"
        resources.ApplyResources(Me.DatenVonVDETesterHolenToolStripMenuItem, "DatenVonVDETesterHolenToolStripMenuItem")
        '
        'DatenbankToolStripMenuItem
        '
        Me.DatenbankToolStripMenuItem.Name = "DatenbankToolStripMenuItem"
        resources.ApplyResources(Me.DatenbankToolStripMenuItem, "DatenbankToolStripMenuItem")
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel_db, Me.ToolStripStatusLabel8, Me.ToolStripStatusLabel_stat, Me.ToolStripStatusLabel2, Me.ToolStripProgressBar_save, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel4, Me.ToolStripStatusLabel5, Me.ToolStripStatusLabel6})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        '
        'ToolStripStatusLabel_db
        '
        Me.ToolStripStatusLabel_db.Name = "ToolStripStatusLabel_db"
        resources.ApplyResources(Me.ToolStripStatusLabel_db, "ToolStripStatusLabel_db")
        '
        'ToolStripStatusLabel8
        '
        Me.ToolStripStatusLabel8.Name = "ToolStripStatusLabel8"
        resources.ApplyResources(Me.ToolStripStatusLabel8, "ToolStripStatusLabel8")
        '
        'ToolStripStatusLabel_stat
        '
        Me.ToolStripStatusLabel_stat.Name = "ToolStripStatusLabel_stat"
        resources.ApplyResources(Me.ToolStripStatusLabel_stat, "ToolStripStatusLabel_stat")
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        resources.ApplyResources(Me.ToolStripStatusLabel2, "ToolStripStatusLabel2")
        '
        'ToolStripProgressBar_save
        '
        Me.ToolStripProgressBar_save.MarqueeAnimationSpeed = 60
        Me.ToolStripProgressBar_save.Maximum = 60
        Me.ToolStripProgressBar_save.Name = "ToolStripProgressBar_save"
        resources.ApplyResources(Me.ToolStripProgressBar_save, "ToolStripProgressBar_save")
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        resources.ApplyResources(Me.ToolStripStatusLabel3, "ToolStripStatusLabel3")
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        resources.ApplyResources(Me.ToolStripStatusLabel4, "ToolStripStatusLabel4")
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        resources.ApplyResources(Me.ToolStripStatusLabel5, "ToolStripStatusLabel5")
        '
        'ToolStripStatusLabel6
        '
        Me.ToolStripStatusLabel6.Name = "ToolStripStatusLabel6"
        resources.ApplyResources(Me.ToolStripStatusLabel6, "ToolStripStatusLabel6")
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.TabControl2)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.TabPage_stammdaten)
        Me.TabControl2.Controls.Add(Me.TabPage_prüflinge)
        Me.TabControl2.Controls.Add(Me.TabPage_prüfung)
        resources.ApplyResources(Me.TabControl2, "TabControl2")
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        '
        'TabPage_stammdaten
        '
        resources.ApplyResources(Me.TabPage_stammdaten, "TabPage_stammdaten")
        Me.TabPage_stammdaten.Controls.Add(Me.TabControl1)
        Me.TabPage_stammdaten.Name = "TabPage_stammdaten"
        Me.TabPage_stammdaten.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        resources.ApplyResources(Me.TabControl1, "TabControl1")
        Me.TabControl1.Controls.Add(Me.TabPage_firma)
        Me.TabControl1.Controls.Add(Me.TabPage_prüfer)
        Me.TabControl1.Controls.Add(Me.TabPage_kunden)
        Me.TabControl1.Controls.Add(Me.TabPage_prüfgerät)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        '
        'TabPage_firma
        '
        resources.ApplyResources(Me.TabPage_firma, "TabPage_firma")
        Me.TabPage_firma.Controls.Add(Me.Panel_firma)
        Me.TabPage_firma.Controls.Add(Me.BindingNavigator_firma)
        Me.TabPage_firma.Name = "TabPage_firma"
        Me.TabPage_firma.UseVisualStyleBackColor = True
        '
        'Panel_firma
        '
        resources.ApplyResources(Me.Panel_firma, "Panel_firma")
        Me.Panel_firma.Controls.Add(Me.Label_Module1_atPort)
        Me.Panel_firma.Controls.Add(Me.Label_Module1_error)
        Me.Panel_firma.Controls.Add(Label_firma_id)
        Me.Panel_firma.Controls.Add(Me.Label_firma_id1)
        Me.Panel_firma.Controls.Add(Me.DataGridView_firma_id)
        Me.Panel_firma.Controls.Add(Me.Button_firma_logoladen)
        Me.Panel_firma.Controls.Add(Me.PictureBox_firma_logo)
        Me.Panel_firma.Controls.Add(Label_firma_bemerkung)
        Me.Panel_firma.Controls.Add(Me.TextBox_firma_bemerkung)
        Me.Panel_firma.Controls.Add(Label_firma_fax)
        Me.Panel_firma.Controls.Add(Me.TextBox_firma_fax)
        Me.Panel_firma.Controls.Add(Label_firma_telefon)
        Me.Panel_firma.Controls.Add(Me.TextBox_firma_telefon)
        Me.Panel_firma.Controls.Add(Me.TextBox_firma_ort)
        Me.Panel_firma.Controls.Add(Label_firma_plzort)
        Me.Panel_firma.Controls.Add(Me.TextBox_firma_plz)
        Me.Panel_firma.Controls.Add(Label_firma_strasse)
        Me.Panel_firma.Controls.Add(Me.TextBox_firma_strasse)
        Me.Panel_firma.Controls.Add(Label_firma_name)
        Me.Panel_firma.Controls.Add(Me.TextBox_firma_name)
        Me.Panel_firma.Name = "Panel_firma"
        '
        'Label_Module1_atPort
        '
        resources.ApplyResources(Me.Label_Module1_atPort, "Label_Module1_atPort")
        Me.Label_Module1_atPort.Name = "Label_Module1_atPort"
        '
        'Label_Module1_error
        '
        resources.ApplyResources(Me.Label_Module1_error, "Label_Module1_error")
        Me.Label_Module1_error.Name = "Label_Module1_error"
        '
        'Label_firma_id1
        '
        Me.Label_firma_id1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "ID", True))
        resources.ApplyResources(Me.Label_firma_id1, "Label_firma_id1")
        Me.Label_firma_id1.Name = "Label_firma_id1"
        '
        'FirmaBindingSource
        '
        Me.FirmaBindingSource.DataMember = "Firma"
        Me.FirmaBindingSource.DataSource = Me.TvtdbDataSet
        '
        'TvtdbDataSet
        '
        Me.TvtdbDataSet.DataSetName = "tvtdbDataSet"
        Me.TvtdbDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView_firma_id
        '
        resources.ApplyResources(Me.DataGridView_firma_id, "DataGridView_firma_id")
        Me.DataGridView_firma_id.AllowUserToAddRows = False
        Me.DataGridView_firma_id.AutoGenerateColumns = False
        Me.DataGridView_firma_id.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.Version})
        Me.DataGridView_firma_id.DataSource = Me.IDBindingSource
        Me.DataGridView_firma_id.Name = "DataGridView_firma_id"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn21, "DataGridViewTextBoxColumn21")
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'Version
        '
        Me.Version.DataPropertyName = "Version"
        resources.ApplyResources(Me.Version, "Version")
        Me.Version.Name = "Version"
        '
        'IDBindingSource
        '
        Me.IDBindingSource.DataMember = "ID"
        Me.IDBindingSource.DataSource = Me.TvtdbDataSet
        '
        'Button_firma_logoladen
        '
        resources.ApplyResources(Me.Button_firma_logoladen, "Button_firma_logoladen")
        Me.Button_firma_logoladen.Name = "Button_firma_logoladen"
        Me.Button_firma_logoladen.UseVisualStyleBackColor = True
        '
        'PictureBox_firma_logo
        '
        Me.PictureBox_firma_logo.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.FirmaBindingSource, "Logo", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        resources.ApplyResources(Me.PictureBox_firma_logo, "PictureBox_firma_logo")
        Me.PictureBox_firma_logo.Name = "PictureBox_firma_logo"
        Me.PictureBox_firma_logo.TabStop = False
        '
        'TextBox_firma_bemerkung
        '
        Me.TextBox_firma_bemerkung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Bemerkung", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox_firma_bemerkung, "TextBox_firma_bemerkung")
        Me.TextBox_firma_bemerkung.Name = "TextBox_firma_bemerkung"
        '
        'TextBox_firma_fax
        '
        Me.TextBox_firma_fax.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Fax", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox_firma_fax, "TextBox_firma_fax")
        Me.TextBox_firma_fax.Name = "TextBox_firma_fax"
        '
        'TextBox_firma_telefon
        '
        Me.TextBox_firma_telefon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Telefon", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox_firma_telefon, "TextBox_firma_telefon")
        Me.TextBox_firma_telefon.Name = "TextBox_firma_telefon"
        '
        'TextBox_firma_ort
        '
        Me.TextBox_firma_ort.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Ort", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox_firma_ort, "TextBox_firma_ort")
        Me.TextBox_firma_ort.Name = "TextBox_firma_ort"
        '
        'TextBox_firma_plz
        '
        Me.TextBox_firma_plz.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "PLZ", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox_firma_plz, "TextBox_firma_plz")
        Me.TextBox_firma_plz.Name = "TextBox_firma_plz"
        '
        'TextBox_firma_strasse
        '
        Me.TextBox_firma_strasse.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Strasse", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox_firma_strasse, "TextBox_firma_strasse")
        Me.TextBox_firma_strasse.Name = "TextBox_firma_strasse"
        '
        'TextBox_firma_name
        '
        Me.TextBox_firma_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.FirmaBindingSource, "Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox_firma_name, "TextBox_firma_name")
        Me.TextBox_firma_name.Name = "TextBox_firma_name"
        '
        'BindingNavigator_firma
        '
        Me.BindingNavigator_firma.AddNewItem = Nothing
        Me.BindingNavigator_firma.BindingSource = Me.FirmaBindingSource
        Me.BindingNavigator_firma.CountItem = Me.BindingNavigatorCountItem_firma
        Me.BindingNavigator_firma.DeleteItem = Nothing
        Me.BindingNavigator_firma.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem_firma, Me.BindingNavigatorMovePreviousItem_firma, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem_firma, Me.BindingNavigatorCountItem_firma, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem_firma, Me.BindingNavigatorMoveLastItem_firma, Me.BindingNavigatorSeparator2, Me.ToolStripButton_firma_add, Me.ToolStripButton_firma_löschen, Me.ToolStripSeparator10})
        resources.ApplyResources(Me.BindingNavigator_firma, "BindingNavigator_firma")
        Me.BindingNavigator_firma.MoveFirstItem = Me.BindingNavigatorMoveFirstItem_firma
        Me.BindingNavigator_firma.MoveLastItem = Me.BindingNavigatorMoveLastItem_firma
        Me.BindingNavigator_firma.MoveNextItem = Me.BindingNavigatorMoveNextItem_firma
        Me.BindingNavigator_firma.MovePreviousItem = Me.BindingNavigatorMovePreviousItem_firma
        Me.BindingNavigator_firma.Name = "BindingNavigator_firma"
        Me.BindingNavigator_firma.PositionItem = Me.BindingNavigatorPositionItem_firma
        Me.BindingNavigator_firma.Stretch = True
        '
        'BindingNavigatorCountItem_firma
        '
        Me.BindingNavigatorCountItem_firma.Name = "BindingNavigatorCountItem_firma"
        resources.ApplyResources(Me.BindingNavigatorCountItem_firma, "BindingNavigatorCountItem_firma")
        '
        'BindingNavigatorMoveFirstItem_firma
        '
        Me.BindingNavigatorMoveFirstItem_firma.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem_firma, "BindingNavigatorMoveFirstItem_firma")
        Me.BindingNavigatorMoveFirstItem_firma.Name = "BindingNavigatorMoveFirstItem_firma"
        '
        'BindingNavigatorMovePreviousItem_firma
        '
        Me.BindingNavigatorMovePreviousItem_firma.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem_firma, "BindingNavigatorMovePreviousItem_firma")
        Me.BindingNavigatorMovePreviousItem_firma.Name = "BindingNavigatorMovePreviousItem_firma"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        resources.ApplyResources(Me.BindingNavigatorSeparator, "BindingNavigatorSeparator")
        '
        'BindingNavigatorPositionItem_firma
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem_firma, "BindingNavigatorPositionItem_firma")
        Me.BindingNavigatorPositionItem_firma.Name = "BindingNavigatorPositionItem_firma"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        resources.ApplyResources(Me.BindingNavigatorSeparator1, "BindingNavigatorSeparator1")
        '
        'BindingNavigatorMoveNextItem_firma
        '
        Me.BindingNavigatorMoveNextItem_firma.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem_firma, "BindingNavigatorMoveNextItem_firma")
        Me.BindingNavigatorMoveNextItem_firma.Name = "BindingNavigatorMoveNextItem_firma"
        '
        'BindingNavigatorMoveLastItem_firma
        '
        Me.BindingNavigatorMoveLastItem_firma.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem_firma, "BindingNavigatorMoveLastItem_firma")
        Me.BindingNavigatorMoveLastItem_firma.Name = "BindingNavigatorMoveLastItem_firma"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        resources.ApplyResources(Me.BindingNavigatorSeparator2, "BindingNavigatorSeparator2")
        '
        'ToolStripButton_firma_add
        '
        Me.ToolStripButton_firma_add.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_firma_add.Image = My.Resources.Resources.add
        resources.ApplyResources(Me.ToolStripButton_firma_add, "ToolStripButton_firma_add")
        Me.ToolStripButton_firma_add.Name = "ToolStripButton_firma_add"
        '
        'ToolStripButton_firma_löschen
        '
        Me.ToolStripButton_firma_löschen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_firma_löschen.Image = My.Resources.Resources.delete
        resources.ApplyResources(Me.ToolStripButton_firma_löschen, "ToolStripButton_firma_löschen")
        Me.ToolStripButton_firma_löschen.Name = "ToolStripButton_firma_löschen"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        resources.ApplyResources(Me.ToolStripSeparator10, "ToolStripSeparator10")
        '
        'TabPage_prüfer
        '
        resources.ApplyResources(Me.TabPage_prüfer, "TabPage_prüfer")
        Me.TabPage_prüfer.Controls.Add(Me.Panel_prüfer)
        Me.TabPage_prüfer.Controls.Add(Me.BindingNavigator_prüfer)
        Me.TabPage_prüfer.Name = "TabPage_prüfer"
        Me.TabPage_prüfer.UseVisualStyleBackColor = True
        '
        'Panel_prüfer
        '
        resources.ApplyResources(Me.Panel_prüfer, "Panel_prüfer")
        Me.Panel_prüfer.Controls.Add(Me.DataGridView_prüfer)
        Me.Panel_prüfer.Controls.Add(Label_prüfer_id)
        Me.Panel_prüfer.Controls.Add(Me.Label_prüfer_id1)
        Me.Panel_prüfer.Controls.Add(Label_prüfer_bemerkung)
        Me.Panel_prüfer.Controls.Add(Me.TextBox_prüfer_bemerkung)
        Me.Panel_prüfer.Controls.Add(Label_prüfer_name)
        Me.Panel_prüfer.Controls.Add(Me.TextBox_prüfer_name)
        Me.Panel_prüfer.Name = "Panel_prüfer"
        '
        'DataGridView_prüfer
        '
        Me.DataGridView_prüfer.AllowUserToAddRows = False
        Me.DataGridView_prüfer.AutoGenerateColumns = False
        Me.DataGridView_prüfer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_prüfer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.DataGridView_prüfer.DataSource = Me.PrüferBindingSource
        resources.ApplyResources(Me.DataGridView_prüfer, "DataGridView_prüfer")
        Me.DataGridView_prüfer.Name = "DataGridView_prüfer"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "Name"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn2, "DataGridViewTextBoxColumn2")
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "Bemerkung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn3, "DataGridViewTextBoxColumn3")
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn4, "DataGridViewTextBoxColumn4")
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'PrüferBindingSource
        '
        Me.PrüferBindingSource.DataMember = "Prüfer"
        Me.PrüferBindingSource.DataSource = Me.TvtdbDataSet
        '
        'Label_prüfer_id1
        '
        Me.Label_prüfer_id1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüferBindingSource, "ID", True))
        resources.ApplyResources(Me.Label_prüfer_id1, "Label_prüfer_id1")
        Me.Label_prüfer_id1.Name = "Label_prüfer_id1"
        '
        'TextBox_prüfer_bemerkung
        '
        Me.TextBox_prüfer_bemerkung.AcceptsReturn = True
        Me.TextBox_prüfer_bemerkung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüferBindingSource, "Bemerkung", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox_prüfer_bemerkung, "TextBox_prüfer_bemerkung")
        Me.TextBox_prüfer_bemerkung.Name = "TextBox_prüfer_bemerkung"
        '
        'TextBox_prüfer_name
        '
        Me.TextBox_prüfer_name.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüferBindingSource, "Name", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        resources.ApplyResources(Me.TextBox_prüfer_name, "TextBox_prüfer_name")
        Me.TextBox_prüfer_name.Name = "TextBox_prüfer_name"
        '
        'BindingNavigator_prüfer
        '
        Me.BindingNavigator_prüfer.AddNewItem = Nothing
        Me.BindingNavigator_prüfer.BindingSource = Me.PrüferBindingSource
        Me.BindingNavigator_prüfer.CountItem = Me.BindingNavigatorCountItem_prüfer
        Me.BindingNavigator_prüfer.DeleteItem = Nothing
        Me.BindingNavigator_prüfer.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem_prüfer, Me.BindingNavigatorMovePreviousItem_prüfer, Me.BindingNavigatorSeparator15, Me.BindingNavigatorPositionItem_prüfer, Me.BindingNavigatorCountItem_prüfer, Me.BindingNavigatorSeparator16, Me.BindingNavigatorMoveNextItem_prüfer, Me.BindingNavigatorMoveLastItem_prüfer, Me.BindingNavigatorSeparator17, Me.ToolStripButton_prüfer_add, Me.ToolStripButton_prüfer_löschen, Me.ToolStripSeparator11, Me.ToolStripButton_prüfer_übernehmen})
        resources.ApplyResources(Me.BindingNavigator_prüfer, "BindingNavigator_prüfer")
        Me.BindingNavigator_prüfer.MoveFirstItem = Me.BindingNavigatorMoveFirstItem_prüfer
        Me.BindingNavigator_prüfer.MoveLastItem = Me.BindingNavigatorMoveLastItem_prüfer
        Me.BindingNavigator_prüfer.MoveNextItem = Me.BindingNavigatorMoveNextItem_prüfer
        Me.BindingNavigator_prüfer.MovePreviousItem = Me.BindingNavigatorMovePreviousItem_prüfer
        Me.BindingNavigator_prüfer.Name = "BindingNavigator_prüfer"
        Me.BindingNavigator_prüfer.PositionItem = Me.BindingNavigatorPositionItem_prüfer
        '
        'BindingNavigatorCountItem_prüfer
        '
        Me.BindingNavigatorCountItem_prüfer.Name = "BindingNavigatorCountItem_prüfer"
        resources.ApplyResources(Me.BindingNavigatorCountItem_prüfer, "BindingNavigatorCountItem_prüfer")
        '
        'BindingNavigatorMoveFirstItem_prüfer
        '
        Me.BindingNavigatorMoveFirstItem_prüfer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem_prüfer, "BindingNavigatorMoveFirstItem_prüfer")
        Me.BindingNavigatorMoveFirstItem_prüfer.Name = "BindingNavigatorMoveFirstItem_prüfer"
        '
        'BindingNavigatorMovePreviousItem_prüfer
        '
        Me.BindingNavigatorMovePreviousItem_prüfer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem_prüfer, "BindingNavigatorMovePreviousItem_prüfer")
        Me.BindingNavigatorMovePreviousItem_prüfer.Name = "BindingNavigatorMovePreviousItem_prüfer"
        '
        'BindingNavigatorSeparator15
        '
        Me.BindingNavigatorSeparator15.Name = "BindingNavigatorSeparator15"
        resources.ApplyResources(Me.BindingNavigatorSeparator15, "BindingNavigatorSeparator15")
        '
        'BindingNavigatorPositionItem_prüfer
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem_prüfer, "BindingNavigatorPositionItem_prüfer")
        Me.BindingNavigatorPositionItem_prüfer.Name = "BindingNavigatorPositionItem_prüfer"
        '
        'BindingNavigatorSeparator16
        '
        Me.BindingNavigatorSeparator16.Name = "BindingNavigatorSeparator16"
        resources.ApplyResources(Me.BindingNavigatorSeparator16, "BindingNavigatorSeparator16")
        '
        'BindingNavigatorMoveNextItem_prüfer
        '
        Me.BindingNavigatorMoveNextItem_prüfer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem_prüfer, "BindingNavigatorMoveNextItem_prüfer")
        Me.BindingNavigatorMoveNextItem_prüfer.Name = "BindingNavigatorMoveNextItem_prüfer"
        '
        'BindingNavigatorMoveLastItem_prüfer
        '
        Me.BindingNavigatorMoveLastItem_prüfer.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem_prüfer, "BindingNavigatorMoveLastItem_prüfer")
        Me.BindingNavigatorMoveLastItem_prüfer.Name = "BindingNavigatorMoveLastItem_prüfer"
        '
        'BindingNavigatorSeparator17
        '
        Me.BindingNavigatorSeparator17.Name = "BindingNavigatorSeparator17"
        resources.ApplyResources(Me.BindingNavigatorSeparator17, "BindingNavigatorSeparator17")
        '
        'ToolStripButton_prüfer_add
        '
        Me.ToolStripButton_prüfer_add.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_prüfer_add.Image = My.Resources.Resources.add
        resources.ApplyResources(Me.ToolStripButton_prüfer_add, "ToolStripButton_prüfer_add")
        Me.ToolStripButton_prüfer_add.Name = "ToolStripButton_prüfer_add"
        '
        'ToolStripButton_prüfer_löschen
        '
        Me.ToolStripButton_prüfer_löschen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_prüfer_löschen.Image = My.Resources.Resources.delete
        resources.ApplyResources(Me.ToolStripButton_prüfer_löschen, "ToolStripButton_prüfer_löschen")
        Me.ToolStripButton_prüfer_löschen.Name = "ToolStripButton_prüfer_löschen"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        resources.ApplyResources(Me.ToolStripSeparator11, "ToolStripSeparator11")
        '
        'ToolStripButton_prüfer_übernehmen
        '
        Me.ToolStripButton_prüfer_übernehmen.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton_prüfer_übernehmen.Image = My.Resources.Resources.arrow_turn_right
        resources.ApplyResources(Me.ToolStripButton_prüfer_übernehmen, "ToolStripButton_prüfer_übernehmen")
        Me.ToolStripButton_prüfer_übernehmen.Name = "ToolStripButton_prüfer_übernehmen"
        '
        'TabPage_kunden
        '
        resources.ApplyResources(Me.TabPage_kunden, "TabPage_kunden")
        Me.TabPage_kunden.Controls.Add(Me.Label_max7prüfungen)
        Me.TabPage_kunden.Controls.Add(Me.Label_keineprüfungausgewählt)
        Me.TabPage_kunden.Controls.Add(Me.Label_unbekannt)
        Me.TabPage_kunden.Controls.Add(Me.Label_prüflingfehlt)
        Me.TabPage_kunden.Controls.Add(Me.Label_keineprüfung)
        Me.TabPage_kunden.Controls.Add(Me.Label_prüfintervall)
        Me.TabPage_kunden.Controls.Add(Me.Label_nichtbestanden)
        Me.TabPage_kunden.Controls.Add(Me.Label_bestanden)
        Me.TabPage_kunden.Controls.Add(Me.Label_keinescannernr2)
        Me.TabPage_kunden.Controls.Add(Me.Label_keinescannernr)
        Me.TabPage_kunden.Controls.Add(Me.Label_scannereintragen)
        Me.TabPage_kunden.Controls.Add(Me.Label_prüflingwählen)
        Me.TabPage_kunden.Controls.Add(Me.Label_keinprüfling)
        Me.TabPage_kunden.Controls.Add(Me.Label_fehlersk_2)
        Me.TabPage_kunden.Controls.Add(Me.Label_fehlersk_1)
        Me.TabPage_kunden.Controls.Add(Me.Label_SKübernehmen)
        Me.TabPage_kunden.Controls.Add(Me.Label_prüfgerätnichtgefunden)
        Me.TabPage_kunden.Controls.Add(Me.Label_prüfgerätwählen)
        Me.TabPage_kunden.Controls.Add(Me.Label_prüferwählen)
        Me.TabPage_kunden.Controls.Add(Me.Label_keinprüfer)
        Me.TabPage_kunden.Controls.Add(Me.Label_Kundenichtvorhanden)
        Me.TabPage_kunden.Controls.Add(Me.Label_kundeauswaehlen)
        Me.TabPage_kunden.Controls.Add(Me.Label_eingeben)
        Me.TabPage_kunden.Controls.Add(Me.Label_nichtgefunden)
        Me.TabPage_kunden.Controls.Add(Me.Label_abgesteckt)
        Me.TabPage_kunden.Controls.Add(Me.Label_suche)
        Me.TabPage_kunden.Controls.Add(Me.Label_löschensicher)
        Me.TabPage_kunden.Controls.Add(Me.Label_Firmennameeingeben)
        Me.TabPage_kunden.Controls.Add(Me.Label_Bereit)
        Me.TabPage_kunden.Controls.Add(Me.Label_speichern)
        Me.TabPage_kunden.Controls.Add(Me.Label_DBerror)
        Me.TabPage_kunden.Controls.Add(Me.Label_holen)
        Me.TabPage_kunden.Controls.Add(Me.Label_nächsten)
        Me.TabPage_kunden.Controls.Add(Me.Label_suchen)
        Me.TabPage_kunden.Controls.Add(Me.Label_Branding_description)
        Me.TabPage_kunden.Controls.Add(Me.DataGridView_kunde)
        Me.TabPage_kunden.Controls.Add(Me.BindingNavigator_kunde)
        Me.TabPage_kunden.Name = "TabPage_kunden"
        Me.TabPage_kunden.UseVisualStyleBackColor = True
        '
        'Label_max7prüfungen
        '
        resources.ApplyResources(Me.Label_max7prüfungen, "Label_max7prüfungen")
        Me.Label_max7prüfungen.Name = "Label_max7prüfungen"
        '
        'Label_keineprüfungausgewählt
        '
        resources.ApplyResources(Me.Label_keineprüfungausgewählt, "Label_keineprüfungausgewählt")
        Me.Label_keineprüfungausgewählt.Name = "Label_keineprüfungausgewählt"
        '
        'Label_unbekannt
        '
        resources.ApplyResources(Me.Label_unbekannt, "Label_unbekannt")
        Me.Label_unbekannt.Name = "Label_unbekannt"
        '
        'Label_prüflingfehlt
        '
        resources.ApplyResources(Me.Label_prüflingfehlt, "Label_prüflingfehlt")
        Me.Label_prüflingfehlt.Name = "Label_prüflingfehlt"
        '
        'Label_keineprüfung
        '
        resources.ApplyResources(Me.Label_keineprüfung, "Label_keineprüfung")
        Me.Label_keineprüfung.Name = "Label_keineprüfung"
        '
        'Label_prüfintervall
        '
        resources.ApplyResources(Me.Label_prüfintervall, "Label_prüfintervall")
        Me.Label_prüfintervall.Name = "Label_prüfintervall"
        '
        'Label_nichtbestanden
        '
        resources.ApplyResources(Me.Label_nichtbestanden, "Label_nichtbestanden")
        Me.Label_nichtbestanden.Name = "Label_nichtbestanden"
        '
        'Label_bestanden
        '
        resources.ApplyResources(Me.Label_bestanden, "Label_bestanden")
        Me.Label_bestanden.Name = "Label_bestanden"
        '
        'Label_keinescannernr2
        '
        resources.ApplyResources(Me.Label_keinescannernr2, "Label_keinescannernr2")
        Me.Label_keinescannernr2.Name = "Label_keinescannernr2"
        '
        'Label_keinescannernr
        '
        resources.ApplyResources(Me.Label_keinescannernr, "Label_keinescannernr")
        Me.Label_keinescannernr.Name = "Label_keinescannernr"
        '
        'Label_scannereintragen
        '
        resources.ApplyResources(Me.Label_scannereintragen, "Label_scannereintragen")
        Me.Label_scannereintragen.Name = "Label_scannereintragen"
        '
        'Label_prüflingwählen
        '
        resources.ApplyResources(Me.Label_prüflingwählen, "Label_prüflingwählen")
        Me.Label_prüflingwählen.Name = "Label_prüflingwählen"
        '
        'Label_keinprüfling
        '
        resources.ApplyResources(Me.Label_keinprüfling, "Label_keinprüfling")
        Me.Label_keinprüfling.Name = "Label_keinprüfling"
        '
        'Label_fehlersk_2
        '
        resources.ApplyResources(Me.Label_fehlersk_2, "Label_fehlersk_2")
        Me.Label_fehlersk_2.Name = "Label_fehlersk_2"
        '
        'Label_fehlersk_1
        '
        resources.ApplyResources(Me.Label_fehlersk_1, "Label_fehlersk_1")
        Me.Label_fehlersk_1.Name = "Label_fehlersk_1"
        '
        'Label_SKübernehmen
        '
        resources.ApplyResources(Me.Label_SKübernehmen, "Label_SKübernehmen")
        Me.Label_SKübernehmen.Name = "Label_SKübernehmen"
        '
        'Label_prüfgerätnichtgefunden
        '
        resources.ApplyResources(Me.Label_prüfgerätnichtgefunden, "Label_prüfgerätnichtgefunden")
        Me.Label_prüfgerätnichtgefunden.Name = "Label_prüfgerätnichtgefunden"
        '
        'Label_prüfgerätwählen
        '
        resources.ApplyResources(Me.Label_prüfgerätwählen, "Label_prüfgerätwählen")
        Me.Label_prüfgerätwählen.Name = "Label_prüfgerätwählen"
        '
        'Label_prüferwählen
        '
        resources.ApplyResources(Me.Label_prüferwählen, "Label_prüferwählen")
        Me.Label_prüferwählen.Name = "Label_prüferwählen"
        '
        'Label_keinprüfer
        '
        resources.ApplyResources(Me.Label_keinprüfer, "Label_keinprüfer")
        Me.Label_keinprüfer.Name = "Label_keinprüfer"
        '
        'Label_Kundenichtvorhanden
        '
        resources.ApplyResources(Me.Label_Kundenichtvorhanden, "Label_Kundenichtvorhanden")
        Me.Label_Kundenichtvorhanden.Name = "Label_Kundenichtvorhanden"
        '
        'Label_kundeauswaehlen
        '
        resources.ApplyResources(Me.Label_kundeauswaehlen, "Label_kundeauswaehlen")
        Me.Label_kundeauswaehlen.Name = "Label_kundeauswaehlen"
        '
        'Label_eingeben
        '
        resources.ApplyResources(Me.Label_eingeben, "Label_eingeben")
        Me.Label_eingeben.Name = "Label_eingeben"
        '
        'Label_nichtgefunden
        '
        resources.ApplyResources(Me.Label_nichtgefunden, "Label_nichtgefunden")
        Me.Label_nichtgefunden.Name = "Label_nichtgefunden"
        '
        'Label_abgesteckt
        '
        resources.ApplyResources(Me.Label_abgesteckt, "Label_abgesteckt")
        Me.Label_abgesteckt.Name = "Label_abgesteckt"
        '
        'Label_suche
        '
        resources.ApplyResources(Me.Label_suche, "Label_suche")
        Me.Label_suche.Name = "Label_suche"
        '
        'Label_löschensicher
        '
        resources.ApplyResources(Me.Label_löschensicher, "Label_löschensicher")
        Me.Label_löschensicher.Name = "Label_löschensicher"
        '
        'Label_Firmennameeingeben
        '
        resources.ApplyResources(Me.Label_Firmennameeingeben, "Label_Firmennameeingeben")
        Me.Label_Firmennameeingeben.Name = "Label_Firmennameeingeben"
        '
        'Label_Bereit
        '
        resources.ApplyResources(Me.Label_Bereit, "Label_Bereit")
        Me.Label_Bereit.Name = "Label_Bereit"
        '
        'Label_speichern
        '
        resources.ApplyResources(Me.Label_speichern, "Label_speichern")
        Me.Label_speichern.Name = "Label_speichern"
        '
        'Label_DBerror
        '
        resources.ApplyResources(Me.Label_DBerror, "Label_DBerror")
        Me.Label_DBerror.Name = "Label_DBerror"
        '
        'Label_holen
        '
        resources.ApplyResources(Me.Label_holen, "Label_holen")
        Me.Label_holen.Name = "Label_holen"
        '
        'Label_nächsten
        '
        resources.ApplyResources(Me.Label_nächsten, "Label_nächsten")
        Me.Label_nächsten.Name = "Label_nächsten"
        '
        'Label_suchen
        '
        resources.ApplyResources(Me.Label_suchen, "Label_suchen")
        Me.Label_suchen.Name = "Label_suchen"
        '
        'Label_Branding_description
        '
        resources.ApplyResources(Me.Label_Branding_description, "Label_Branding_description")
        Me.Label_Branding_description.Name = "Label_Branding_description"
        '
        'DataGridView_kunde
        '
        Me.DataGridView_kunde.AllowUserToAddRows = False
        Me.DataGridView_kunde.AutoGenerateColumns = False
        Me.DataGridView_kunde.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_kunde.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.Info})
        Me.DataGridView_kunde.DataSource = Me.KundeBindingSource
        resources.ApplyResources(Me.DataGridView_kunde, "DataGridView_kunde")
        Me.DataGridView_kunde.Name = "DataGridView_kunde"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn22, "DataGridViewTextBoxColumn22")
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        Me.DataGridViewTextBoxColumn22.ReadOnly = True
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Kundennummer"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn10, "DataGridViewTextBoxColumn10")
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "Name"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn11, "DataGridViewTextBoxColumn11")
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Strasse"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn12, "DataGridViewTextBoxColumn12")
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "PLZ"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn13, "DataGridViewTextBoxColumn13")
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "Ort"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn14, "DataGridViewTextBoxColumn14")
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "Telefon"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn15, "DataGridViewTextBoxColumn15")
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "Fax"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn16, "DataGridViewTextBoxColumn16")
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "Kontaktperson"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn17, "DataGridViewTextBoxColumn17")
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'Info
        '
        Me.Info.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Info.DataPropertyName = "Info"
        resources.ApplyResources(Me.Info, "Info")
        Me.Info.Name = "Info"
        '
        'KundeBindingSource
        '
        Me.KundeBindingSource.DataMember = "Kunde"
        Me.KundeBindingSource.DataSource = Me.TvtdbDataSet
        '
        'BindingNavigator_kunde
        '
        Me.BindingNavigator_kunde.AddNewItem = Nothing
        Me.BindingNavigator_kunde.BindingSource = Me.KundeBindingSource
        Me.BindingNavigator_kunde.CountItem = Me.ToolStripLabel_kunde_anzahl
        Me.BindingNavigator_kunde.DeleteItem = Nothing
        Me.BindingNavigator_kunde.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton_kunde_movefirst, Me.ToolStripButton_kunde_movevorher, Me.ToolStripSeparator1, Me.ToolStripTextBox__kunde_aktuelleposition, Me.ToolStripLabel_kunde_anzahl, Me.ToolStripSeparator2, Me.ToolStripButton_kunde_movenächste, Me.ToolStripButton_kunde_moveletzter, Me.ToolStripSeparator3, Me.ToolStripButton_kunde_add, Me.ToolStripButton_kunde_löschen, Me.ToolStripSeparator7, Me.ToolStripButton_kunden_filter, Me.ToolStripComboBox_kunde_filter, Me.ToolStripTextBox_kunde_filter, Me.ToolStripButton_kunden_übernehmen, Me.ToolStripSeparator13})
        resources.ApplyResources(Me.BindingNavigator_kunde, "BindingNavigator_kunde")
        Me.BindingNavigator_kunde.MoveFirstItem = Me.ToolStripButton_kunde_movefirst
        Me.BindingNavigator_kunde.MoveLastItem = Me.ToolStripButton_kunde_moveletzter
        Me.BindingNavigator_kunde.MoveNextItem = Me.ToolStripButton_kunde_movenächste
        Me.BindingNavigator_kunde.MovePreviousItem = Me.ToolStripButton_kunde_movevorher
        Me.BindingNavigator_kunde.Name = "BindingNavigator_kunde"
        Me.BindingNavigator_kunde.PositionItem = Me.ToolStripTextBox__kunde_aktuelleposition
        '
        'ToolStripLabel_kunde_anzahl
        '
        Me.ToolStripLabel_kunde_anzahl.Name = "ToolStripLabel_kunde_anzahl"
        resources.ApplyResources(Me.ToolStripLabel_kunde_anzahl, "ToolStripLabel_kunde_anzahl")
        '
        'ToolStripButton_kunde_movefirst
        '
        Me.ToolStripButton_kunde_movefirst.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton_kunde_movefirst, "ToolStripButton_kunde_movefirst")
        Me.ToolStripButton_kunde_movefirst.Name = "ToolStripButton_kunde_movefirst"
        '
        'ToolStripButton_kunde_movevorher
        '
        Me.ToolStripButton_kunde_movevorher.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton_kunde_movevorher, "ToolStripButton_kunde_movevorher")
        Me.ToolStripButton_kunde_movevorher.Name = "ToolStripButton_kunde_movevorher"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'ToolStripTextBox__kunde_aktuelleposition
        '
        resources.ApplyResources(Me.ToolStripTextBox__kunde_aktuelleposition, "ToolStripTextBox__kunde_aktuelleposition")
        Me.ToolStripTextBox__kunde_aktuelleposition.Name = "ToolStripTextBox__kunde_aktuelleposition"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'ToolStripButton_kunde_movenächste
        '
        Me.ToolStripButton_kunde_movenächste.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton_kunde_movenächste, "ToolStripButton_kunde_movenächste")
        Me.ToolStripButton_kunde_movenächste.Name = "ToolStripButton_kunde_movenächste"
        '
        'ToolStripButton_kunde_moveletzter
        '
        Me.ToolStripButton_kunde_moveletzter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton_kunde_moveletzter, "ToolStripButton_kunde_moveletzter")
        Me.ToolStripButton_kunde_moveletzter.Name = "ToolStripButton_kunde_moveletzter"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'ToolStripButton_kunde_add
        '
        Me.ToolStripButton_kunde_add.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_kunde_add.Image = My.Resources.Resources.add
        resources.ApplyResources(Me.ToolStripButton_kunde_add, "ToolStripButton_kunde_add")
        Me.ToolStripButton_kunde_add.Name = "ToolStripButton_kunde_add"
        '
        'ToolStripButton_kunde_löschen
        '
        Me.ToolStripButton_kunde_löschen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_kunde_löschen.Image = My.Resources.Resources.delete
        resources.ApplyResources(Me.ToolStripButton_kunde_löschen, "ToolStripButton_kunde_löschen")
        Me.ToolStripButton_kunde_löschen.Name = "ToolStripButton_kunde_löschen"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'ToolStripButton_kunden_filter
        '
        Me.ToolStripButton_kunden_filter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton_kunden_filter, "ToolStripButton_kunden_filter")
        Me.ToolStripButton_kunden_filter.Name = "ToolStripButton_kunden_filter"
        '
        'ToolStripComboBox_kunde_filter
        '
        Me.ToolStripComboBox_kunde_filter.Name = "ToolStripComboBox_kunde_filter"
        resources.ApplyResources(Me.ToolStripComboBox_kunde_filter, "ToolStripComboBox_kunde_filter")
        '
        'ToolStripTextBox_kunde_filter
        '
        Me.ToolStripTextBox_kunde_filter.Name = "ToolStripTextBox_kunde_filter"
        resources.ApplyResources(Me.ToolStripTextBox_kunde_filter, "ToolStripTextBox_kunde_filter")
        Me.ToolStripTextBox_kunde_filter.Control.MinimumSize = Me.ToolStripTextBox_kunde_filter.Size ' Mono: die Leiste misst das Feld nach seinem Text; leer wäre es 0 breit und bliebe ungezeigt
        '
        'ToolStripButton_kunden_übernehmen
        '
        Me.ToolStripButton_kunden_übernehmen.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton_kunden_übernehmen.Image = My.Resources.Resources.arrow_turn_right
        resources.ApplyResources(Me.ToolStripButton_kunden_übernehmen, "ToolStripButton_kunden_übernehmen")
        Me.ToolStripButton_kunden_übernehmen.Name = "ToolStripButton_kunden_übernehmen"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        resources.ApplyResources(Me.ToolStripSeparator13, "ToolStripSeparator13")
        '
        'TabPage_prüfgerät
        '
        resources.ApplyResources(Me.TabPage_prüfgerät, "TabPage_prüfgerät")
        Me.TabPage_prüfgerät.Controls.Add(Me.DataGridView_prüfgerät)
        Me.TabPage_prüfgerät.Controls.Add(Me.KalibrierdatumTextBox)
        Me.TabPage_prüfgerät.Controls.Add(Label_prüfgerät_id)
        Me.TabPage_prüfgerät.Controls.Add(Me.IDLabel4)
        Me.TabPage_prüfgerät.Controls.Add(Label_prüfgerät_seriennummer)
        Me.TabPage_prüfgerät.Controls.Add(Me.SeriennummerTextBox)
        Me.TabPage_prüfgerät.Controls.Add(Label_prüfgerät_kalibrierdatum)
        Me.TabPage_prüfgerät.Controls.Add(Label_prüfgerät_swversion)
        Me.TabPage_prüfgerät.Controls.Add(Me.SW_VersionTextBox)
        Me.TabPage_prüfgerät.Controls.Add(Label_prüfgerät_typ)
        Me.TabPage_prüfgerät.Controls.Add(Me.TypTextBox)
        Me.TabPage_prüfgerät.Controls.Add(Label_prüfgerät_bezeichnung)
        Me.TabPage_prüfgerät.Controls.Add(Me.BezeichnungTextBox)
        Me.TabPage_prüfgerät.Controls.Add(Me.PictureBox_prüfgerät)
        Me.TabPage_prüfgerät.Controls.Add(Me.BindingNavigator_prüfgerät)
        Me.TabPage_prüfgerät.Name = "TabPage_prüfgerät"
        Me.TabPage_prüfgerät.UseVisualStyleBackColor = True
        '
        'DataGridView_prüfgerät
        '
        Me.DataGridView_prüfgerät.AllowUserToAddRows = False
        Me.DataGridView_prüfgerät.AutoGenerateColumns = False
        Me.DataGridView_prüfgerät.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_prüfgerät.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn18, Me.DataGridViewImageColumn1})
        Me.DataGridView_prüfgerät.DataSource = Me.PrüfgerätBindingSource
        resources.ApplyResources(Me.DataGridView_prüfgerät, "DataGridView_prüfgerät")
        Me.DataGridView_prüfgerät.Name = "DataGridView_prüfgerät"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn5, "DataGridViewTextBoxColumn5")
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Bezeichnung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn6, "DataGridViewTextBoxColumn6")
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Typ"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn7, "DataGridViewTextBoxColumn7")
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "SW-Version"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn8, "DataGridViewTextBoxColumn8")
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "Kalibrierdatum"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn9, "DataGridViewTextBoxColumn9")
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "Seriennummer"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn18, "DataGridViewTextBoxColumn18")
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewImageColumn1
        '
        Me.DataGridViewImageColumn1.DataPropertyName = "Bild"
        resources.ApplyResources(Me.DataGridViewImageColumn1, "DataGridViewImageColumn1")
        Me.DataGridViewImageColumn1.Name = "DataGridViewImageColumn1"
        '
        'PrüfgerätBindingSource
        '
        Me.PrüfgerätBindingSource.DataMember = "Prüfgerät"
        Me.PrüfgerätBindingSource.DataSource = Me.TvtdbDataSet
        '
        'KalibrierdatumTextBox
        '
        Me.KalibrierdatumTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfgerätBindingSource, "Kalibrierdatum", True))
        resources.ApplyResources(Me.KalibrierdatumTextBox, "KalibrierdatumTextBox")
        Me.KalibrierdatumTextBox.Name = "KalibrierdatumTextBox"
        Me.KalibrierdatumTextBox.ReadOnly = True
        '
        'IDLabel4
        '
        Me.IDLabel4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfgerätBindingSource, "ID", True))
        resources.ApplyResources(Me.IDLabel4, "IDLabel4")
        Me.IDLabel4.Name = "IDLabel4"
        '
        'SeriennummerTextBox
        '
        Me.SeriennummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfgerätBindingSource, "Seriennummer", True))
        resources.ApplyResources(Me.SeriennummerTextBox, "SeriennummerTextBox")
        Me.SeriennummerTextBox.Name = "SeriennummerTextBox"
        '
        'SW_VersionTextBox
        '
        Me.SW_VersionTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfgerätBindingSource, "SW-Version", True))
        resources.ApplyResources(Me.SW_VersionTextBox, "SW_VersionTextBox")
        Me.SW_VersionTextBox.Name = "SW_VersionTextBox"
        Me.SW_VersionTextBox.ReadOnly = True
        '
        'TypTextBox
        '
        Me.TypTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfgerätBindingSource, "Typ", True))
        resources.ApplyResources(Me.TypTextBox, "TypTextBox")
        Me.TypTextBox.Name = "TypTextBox"
        Me.TypTextBox.ReadOnly = True
        '
        'BezeichnungTextBox
        '
        Me.BezeichnungTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfgerätBindingSource, "Bezeichnung", True))
        resources.ApplyResources(Me.BezeichnungTextBox, "BezeichnungTextBox")
        Me.BezeichnungTextBox.Name = "BezeichnungTextBox"
        '
        'PictureBox_prüfgerät
        '
        Me.PictureBox_prüfgerät.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.PrüfgerätBindingSource, "Bild", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        resources.ApplyResources(Me.PictureBox_prüfgerät, "PictureBox_prüfgerät")
        Me.PictureBox_prüfgerät.Name = "PictureBox_prüfgerät"
        Me.PictureBox_prüfgerät.TabStop = False
        '
        'BindingNavigator_prüfgerät
        '
        Me.BindingNavigator_prüfgerät.AddNewItem = Nothing
        Me.BindingNavigator_prüfgerät.BindingSource = Me.PrüfgerätBindingSource
        Me.BindingNavigator_prüfgerät.CountItem = Me.BindingNavigatorCountItem_prüfgerät
        Me.BindingNavigator_prüfgerät.DeleteItem = Nothing
        Me.BindingNavigator_prüfgerät.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem_prüfgerät, Me.BindingNavigatorMovePreviousItem_prüfgerät, Me.BindingNavigatorSeparator18, Me.BindingNavigatorPositionItem_prüfgerät, Me.BindingNavigatorCountItem_prüfgerät, Me.BindingNavigatorSeparator19, Me.BindingNavigatorMoveNextItem_prüfgerät, Me.BindingNavigatorMoveLastItem_prüfgerät, Me.BindingNavigatorSeparator20, Me.ToolStripButton_prüfgerät_vdetestersuchen, Me.ToolStripButton_prüfgerät_löschen, Me.ToolStripSeparator12, Me.ToolStripButton_prüfgerät_übernehmen})
        resources.ApplyResources(Me.BindingNavigator_prüfgerät, "BindingNavigator_prüfgerät")
        Me.BindingNavigator_prüfgerät.MoveFirstItem = Me.BindingNavigatorMoveFirstItem_prüfgerät
        Me.BindingNavigator_prüfgerät.MoveLastItem = Me.BindingNavigatorMoveLastItem_prüfgerät
        Me.BindingNavigator_prüfgerät.MoveNextItem = Me.BindingNavigatorMoveNextItem_prüfgerät
        Me.BindingNavigator_prüfgerät.MovePreviousItem = Me.BindingNavigatorMovePreviousItem_prüfgerät
        Me.BindingNavigator_prüfgerät.Name = "BindingNavigator_prüfgerät"
        Me.BindingNavigator_prüfgerät.PositionItem = Me.BindingNavigatorPositionItem_prüfgerät
        '
        'BindingNavigatorCountItem_prüfgerät
        '
        Me.BindingNavigatorCountItem_prüfgerät.Name = "BindingNavigatorCountItem_prüfgerät"
        resources.ApplyResources(Me.BindingNavigatorCountItem_prüfgerät, "BindingNavigatorCountItem_prüfgerät")
        '
        'BindingNavigatorMoveFirstItem_prüfgerät
        '
        Me.BindingNavigatorMoveFirstItem_prüfgerät.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem_prüfgerät, "BindingNavigatorMoveFirstItem_prüfgerät")
        Me.BindingNavigatorMoveFirstItem_prüfgerät.Name = "BindingNavigatorMoveFirstItem_prüfgerät"
        '
        'BindingNavigatorMovePreviousItem_prüfgerät
        '
        Me.BindingNavigatorMovePreviousItem_prüfgerät.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem_prüfgerät, "BindingNavigatorMovePreviousItem_prüfgerät")
        Me.BindingNavigatorMovePreviousItem_prüfgerät.Name = "BindingNavigatorMovePreviousItem_prüfgerät"
        '
        'BindingNavigatorSeparator18
        '
        Me.BindingNavigatorSeparator18.Name = "BindingNavigatorSeparator18"
        resources.ApplyResources(Me.BindingNavigatorSeparator18, "BindingNavigatorSeparator18")
        '
        'BindingNavigatorPositionItem_prüfgerät
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem_prüfgerät, "BindingNavigatorPositionItem_prüfgerät")
        Me.BindingNavigatorPositionItem_prüfgerät.Name = "BindingNavigatorPositionItem_prüfgerät"
        '
        'BindingNavigatorSeparator19
        '
        Me.BindingNavigatorSeparator19.Name = "BindingNavigatorSeparator19"
        resources.ApplyResources(Me.BindingNavigatorSeparator19, "BindingNavigatorSeparator19")
        '
        'BindingNavigatorMoveNextItem_prüfgerät
        '
        Me.BindingNavigatorMoveNextItem_prüfgerät.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem_prüfgerät, "BindingNavigatorMoveNextItem_prüfgerät")
        Me.BindingNavigatorMoveNextItem_prüfgerät.Name = "BindingNavigatorMoveNextItem_prüfgerät"
        '
        'BindingNavigatorMoveLastItem_prüfgerät
        '
        Me.BindingNavigatorMoveLastItem_prüfgerät.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem_prüfgerät, "BindingNavigatorMoveLastItem_prüfgerät")
        Me.BindingNavigatorMoveLastItem_prüfgerät.Name = "BindingNavigatorMoveLastItem_prüfgerät"
        '
        'BindingNavigatorSeparator20
        '
        Me.BindingNavigatorSeparator20.Name = "BindingNavigatorSeparator20"
        resources.ApplyResources(Me.BindingNavigatorSeparator20, "BindingNavigatorSeparator20")
        '
        'ToolStripButton_prüfgerät_vdetestersuchen
        '
        resources.ApplyResources(Me.ToolStripButton_prüfgerät_vdetestersuchen, "ToolStripButton_prüfgerät_vdetestersuchen")
        Me.ToolStripButton_prüfgerät_vdetestersuchen.Name = "ToolStripButton_prüfgerät_vdetestersuchen"
        '
        'ToolStripButton_prüfgerät_löschen
        '
        Me.ToolStripButton_prüfgerät_löschen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_prüfgerät_löschen.Image = My.Resources.Resources.delete
        resources.ApplyResources(Me.ToolStripButton_prüfgerät_löschen, "ToolStripButton_prüfgerät_löschen")
        Me.ToolStripButton_prüfgerät_löschen.Name = "ToolStripButton_prüfgerät_löschen"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        resources.ApplyResources(Me.ToolStripSeparator12, "ToolStripSeparator12")
        '
        'ToolStripButton_prüfgerät_übernehmen
        '
        Me.ToolStripButton_prüfgerät_übernehmen.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton_prüfgerät_übernehmen.Image = My.Resources.Resources.arrow_turn_right
        resources.ApplyResources(Me.ToolStripButton_prüfgerät_übernehmen, "ToolStripButton_prüfgerät_übernehmen")
        Me.ToolStripButton_prüfgerät_übernehmen.Name = "ToolStripButton_prüfgerät_übernehmen"
        '
        'TabPage_prüflinge
        '
        resources.ApplyResources(Me.TabPage_prüflinge, "TabPage_prüflinge")
        Me.TabPage_prüflinge.Controls.Add(Me.DataGridView_prüfling)
        Me.TabPage_prüflinge.Controls.Add(Me.PrüflingBindingNavigator)
        Me.TabPage_prüflinge.Name = "TabPage_prüflinge"
        Me.TabPage_prüflinge.UseVisualStyleBackColor = True
        '
        'DataGridView_prüfling
        '
        Me.DataGridView_prüfling.AllowUserToAddRows = False
        Me.DataGridView_prüfling.AllowUserToDeleteRows = False
        Me.DataGridView_prüfling.AutoGenerateColumns = False
        Me.DataGridView_prüfling.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView_prüfling.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn33})
        Me.DataGridView_prüfling.DataSource = Me.PrüflingBindingSource
        resources.ApplyResources(Me.DataGridView_prüfling, "DataGridView_prüfling")
        Me.DataGridView_prüfling.Name = "DataGridView_prüfling"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn34, "DataGridViewTextBoxColumn34")
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        Me.DataGridViewTextBoxColumn34.ReadOnly = True
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "Scannernummer"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn23, "DataGridViewTextBoxColumn23")
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "Bezeichnung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn24, "DataGridViewTextBoxColumn24")
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "Hersteller"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn25, "DataGridViewTextBoxColumn25")
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.ContextMenuStrip = Me.SKMenuStrip
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "Schutzklasse"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn26, "DataGridViewTextBoxColumn26")
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        Me.DataGridViewTextBoxColumn26.ReadOnly = True
        '
        'SKMenuStrip
        '
        Me.SKMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.SKIIIToolStripMenuItem})
        Me.SKMenuStrip.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.SKMenuStrip, "SKMenuStrip")
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'SKIIIToolStripMenuItem
        '
        Me.SKIIIToolStripMenuItem.Name = "SKIIIToolStripMenuItem"
        resources.ApplyResources(Me.SKIIIToolStripMenuItem, "SKIIIToolStripMenuItem")
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "Leistung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn27, "DataGridViewTextBoxColumn27")
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "Seriennummer"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn28, "DataGridViewTextBoxColumn28")
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "Prüfintervall"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn29, "DataGridViewTextBoxColumn29")
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "nächste Prüfung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn30, "DataGridViewTextBoxColumn30")
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "Standort"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn31, "DataGridViewTextBoxColumn31")
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "Bemerkung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn32, "DataGridViewTextBoxColumn32")
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "KundenID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn35, "DataGridViewTextBoxColumn35")
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "Kunde"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn33, "DataGridViewTextBoxColumn33")
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'PrüflingBindingSource
        '
        Me.PrüflingBindingSource.DataMember = "Prüfling"
        Me.PrüflingBindingSource.DataSource = Me.TvtdbDataSet
        '
        'PrüflingBindingNavigator
        '
        Me.PrüflingBindingNavigator.AddNewItem = Nothing
        Me.PrüflingBindingNavigator.BindingSource = Me.PrüflingBindingSource
        Me.PrüflingBindingNavigator.CountItem = Me.BindingNavigatorCountItem1
        Me.PrüflingBindingNavigator.DeleteItem = Nothing
        Me.PrüflingBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.Prüfling_add_btn, Me.PrüflinglöschenBtn, Me.ToolStripSeparator6, Me.Übernehmen_Pl_btn})
        resources.ApplyResources(Me.PrüflingBindingNavigator, "PrüflingBindingNavigator")
        Me.PrüflingBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.PrüflingBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.PrüflingBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.PrüflingBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.PrüflingBindingNavigator.Name = "PrüflingBindingNavigator"
        Me.PrüflingBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem1
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        resources.ApplyResources(Me.BindingNavigatorCountItem1, "BindingNavigatorCountItem1")
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem1, "BindingNavigatorMoveFirstItem1")
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem1, "BindingNavigatorMovePreviousItem1")
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        resources.ApplyResources(Me.BindingNavigatorSeparator3, "BindingNavigatorSeparator3")
        '
        'BindingNavigatorPositionItem1
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem1, "BindingNavigatorPositionItem1")
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        resources.ApplyResources(Me.BindingNavigatorSeparator4, "BindingNavigatorSeparator4")
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem1, "BindingNavigatorMoveNextItem1")
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem1, "BindingNavigatorMoveLastItem1")
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        resources.ApplyResources(Me.BindingNavigatorSeparator5, "BindingNavigatorSeparator5")
        '
        'Prüfling_add_btn
        '
        Me.Prüfling_add_btn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.Prüfling_add_btn.Image = My.Resources.Resources.add
        resources.ApplyResources(Me.Prüfling_add_btn, "Prüfling_add_btn")
        Me.Prüfling_add_btn.Name = "Prüfling_add_btn"
        '
        'PrüflinglöschenBtn
        '
        Me.PrüflinglöschenBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrüflinglöschenBtn.Image = My.Resources.Resources.delete
        resources.ApplyResources(Me.PrüflinglöschenBtn, "PrüflinglöschenBtn")
        Me.PrüflinglöschenBtn.Name = "PrüflinglöschenBtn"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'Übernehmen_Pl_btn
        '
        Me.Übernehmen_Pl_btn.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Übernehmen_Pl_btn.Image = My.Resources.Resources.arrow_turn_right
        resources.ApplyResources(Me.Übernehmen_Pl_btn, "Übernehmen_Pl_btn")
        Me.Übernehmen_Pl_btn.Name = "Übernehmen_Pl_btn"
        '
        'TabPage_prüfung
        '
        Me.TabPage_prüfung.Controls.Add(Me.TabControl3)
        resources.ApplyResources(Me.TabPage_prüfung, "TabPage_prüfung")
        Me.TabPage_prüfung.Name = "TabPage_prüfung"
        Me.TabPage_prüfung.UseVisualStyleBackColor = True
        '
        'TabControl3
        '
        resources.ApplyResources(Me.TabControl3, "TabControl3")
        Me.TabControl3.Controls.Add(Me.TabPage_aktprüfung)
        Me.TabControl3.Controls.Add(Me.TabPage_übersicht)
        Me.TabControl3.Multiline = True
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.SelectedIndex = 0
        '
        'TabPage_aktprüfung
        '
        Me.TabPage_aktprüfung.Controls.Add(Me.Panel7)
        resources.ApplyResources(Me.TabPage_aktprüfung, "TabPage_aktprüfung")
        Me.TabPage_aktprüfung.Name = "TabPage_aktprüfung"
        Me.TabPage_aktprüfung.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        resources.ApplyResources(Me.Panel7, "Panel7")
        Me.Panel7.Controls.Add(Me.TextBox_aktprüpfung_Standort)
        Me.Panel7.Controls.Add(Me.TextBox_aktprüpfung_scanner)
        Me.Panel7.Controls.Add(Label_aktprüpfung_Standort)
        Me.Panel7.Controls.Add(Me.Label_aktprüpfung_patientenableitstrom)
        Me.Panel7.Controls.Add(Me.Label_aktprüpfung_geraeteableitstrom)
        Me.Panel7.Controls.Add(Me.Label_aktprüpfung_warnung)
        Me.Panel7.Controls.Add(Me.RISO_200_TextBox)
        Me.Panel7.Controls.Add(Me.Label_aktprüpfung_ergebnis1)
        Me.Panel7.Controls.Add(Me.CheckBox_aktprüpfung_ergebnisok)
        Me.Panel7.Controls.Add(Me.CheckBox_aktprüpfung_funktionsprüfungok)
        Me.Panel7.Controls.Add(Me.CheckBox_aktprüpfung_sichtprüfungok)
        Me.Panel7.Controls.Add(Label_aktprüpfung_id)
        Me.Panel7.Controls.Add(Me.IDTextBox)
        Me.Panel7.Controls.Add(Me.PrüfungBindingNavigator)
        Me.Panel7.Controls.Add(Label_aktprüpfung_prüfungsnr)
        Me.Panel7.Controls.Add(Me.PrüfnummerTextBox)
        Me.Panel7.Controls.Add(Me.Label_aktprüpfung_grenzwerte)
        Me.Panel7.Controls.Add(Me.Label_aktprüpfung_messwerte)
        Me.Panel7.Controls.Add(Label_aktprüpfung_ma2)
        Me.Panel7.Controls.Add(Label_aktprüpfung_ma1)
        Me.Panel7.Controls.Add(Label_aktprüpfung_mohm)
        Me.Panel7.Controls.Add(Label_aktprüpfung_ohm)
        Me.Panel7.Controls.Add(Label_aktprüpfung_scanner)
        Me.Panel7.Controls.Add(Me.ScannerTextBox)
        Me.Panel7.Controls.Add(Label_aktprüpfung_prüfnorm)
        Me.Panel7.Controls.Add(Me.NormTextBox)
        Me.Panel7.Controls.Add(Label_aktprüpfung_schutzklasse)
        Me.Panel7.Controls.Add(Me.SKTextBox)
        Me.Panel7.Controls.Add(Me.Prüfling_IDTextBox)
        Me.Panel7.Controls.Add(Me.Prüfgerät_ändern_Btn)
        Me.Panel7.Controls.Add(Me.Prüfgerät_IDTextBox)
        Me.Panel7.Controls.Add(Me.PrüferTextBox)
        Me.Panel7.Controls.Add(Me.KundeTextBox)
        Me.Panel7.Controls.Add(Me.PrüflingTextBox)
        Me.Panel7.Controls.Add(Me.Prüfer_IDTextBox)
        Me.Panel7.Controls.Add(Me.Prüfling_ändern_btn)
        Me.Panel7.Controls.Add(Me.Prüfer_ändern)
        Me.Panel7.Controls.Add(Me.Label_aktprüpfung_ergebnis)
        Me.Panel7.Controls.Add(Me.Label_aktprüpfung_prüfling)
        Me.Panel7.Controls.Add(Me.I_ABLGWTextBox)
        Me.Panel7.Controls.Add(Me.I_ERSGWTextBox)
        Me.Panel7.Controls.Add(Me.R_ISOGWTextBox)
        Me.Panel7.Controls.Add(Me.R_PEGWTextBox)
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.Label11)
        Me.Panel7.Controls.Add(Label_aktprüpfung_prüfungbestanden)
        Me.Panel7.Controls.Add(Label_aktprüpfung_sichtprüfung)
        Me.Panel7.Controls.Add(Label_aktprüpfung_Kunde)
        Me.Panel7.Controls.Add(Label_aktprüpfung_iabl)
        Me.Panel7.Controls.Add(Me.I_ABLTextBox)
        Me.Panel7.Controls.Add(Label_aktprüpfung_iers)
        Me.Panel7.Controls.Add(Me.I_ERSTextBox)
        Me.Panel7.Controls.Add(Label_aktprüpfung_riso)
        Me.Panel7.Controls.Add(Me.R_ISOTextBox)
        Me.Panel7.Controls.Add(Label_aktprüpfung_rpe)
        Me.Panel7.Controls.Add(Me.R_PETextBox)
        Me.Panel7.Controls.Add(Label_aktprüpfung_bemerkung)
        Me.Panel7.Controls.Add(Me.TextBox_aktprüpfung_bemerkung)
        Me.Panel7.Controls.Add(Label_aktprüpfung_prüfdatum)
        Me.Panel7.Controls.Add(Me.PrüfdatumDateTimePicker)
        Me.Panel7.Controls.Add(Label_aktprüpfung_prüfgerät)
        Me.Panel7.Controls.Add(Me.PrüfgerätTextBox)
        Me.Panel7.Controls.Add(Label_aktprüpfung_prüfer)
        Me.Panel7.Name = "Panel7"
        '
        'TextBox_aktprüpfung_Standort
        '
        resources.ApplyResources(Me.TextBox_aktprüpfung_Standort, "TextBox_aktprüpfung_Standort")
        Me.TextBox_aktprüpfung_Standort.Name = "TextBox_aktprüpfung_Standort"
        Me.TextBox_aktprüpfung_Standort.ReadOnly = True
        '
        'TextBox_aktprüpfung_scanner
        '
        resources.ApplyResources(Me.TextBox_aktprüpfung_scanner, "TextBox_aktprüpfung_scanner")
        Me.TextBox_aktprüpfung_scanner.Name = "TextBox_aktprüpfung_scanner"
        Me.TextBox_aktprüpfung_scanner.ReadOnly = True
        '
        'Label_aktprüpfung_patientenableitstrom
        '
        resources.ApplyResources(Me.Label_aktprüpfung_patientenableitstrom, "Label_aktprüpfung_patientenableitstrom")
        Me.Label_aktprüpfung_patientenableitstrom.Name = "Label_aktprüpfung_patientenableitstrom"
        '
        'Label_aktprüpfung_geraeteableitstrom
        '
        resources.ApplyResources(Me.Label_aktprüpfung_geraeteableitstrom, "Label_aktprüpfung_geraeteableitstrom")
        Me.Label_aktprüpfung_geraeteableitstrom.Name = "Label_aktprüpfung_geraeteableitstrom"
        '
        'Label_aktprüpfung_warnung
        '
        Me.Label_aktprüpfung_warnung.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Label_aktprüpfung_warnung.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_aktprüpfung_warnung.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        resources.ApplyResources(Me.Label_aktprüpfung_warnung, "Label_aktprüpfung_warnung")
        Me.Label_aktprüpfung_warnung.Name = "Label_aktprüpfung_warnung"
        '
        'RISO_200_TextBox
        '
        Me.RISO_200_TextBox.AccessibleRole = System.Windows.Forms.AccessibleRole.RowHeader
        resources.ApplyResources(Me.RISO_200_TextBox, "RISO_200_TextBox")
        Me.RISO_200_TextBox.Name = "RISO_200_TextBox"
        Me.RISO_200_TextBox.ReadOnly = True
        '
        'Label_aktprüpfung_ergebnis1
        '
        resources.ApplyResources(Me.Label_aktprüpfung_ergebnis1, "Label_aktprüpfung_ergebnis1")
        Me.Label_aktprüpfung_ergebnis1.Name = "Label_aktprüpfung_ergebnis1"
        '
        'CheckBox_aktprüpfung_ergebnisok
        '
        Me.CheckBox_aktprüpfung_ergebnisok.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PrüfungBindingSource, "Prüfung_OK", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        resources.ApplyResources(Me.CheckBox_aktprüpfung_ergebnisok, "CheckBox_aktprüpfung_ergebnisok")
        Me.CheckBox_aktprüpfung_ergebnisok.Name = "CheckBox_aktprüpfung_ergebnisok"
        Me.CheckBox_aktprüpfung_ergebnisok.UseVisualStyleBackColor = True
        '
        'PrüfungBindingSource
        '
        Me.PrüfungBindingSource.DataMember = "Prüfung"
        Me.PrüfungBindingSource.DataSource = Me.TvtdbDataSet
        '
        'CheckBox_aktprüpfung_funktionsprüfungok
        '
        Me.CheckBox_aktprüpfung_funktionsprüfungok.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PrüfungBindingSource, "Funktionsprüfung_OK", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        resources.ApplyResources(Me.CheckBox_aktprüpfung_funktionsprüfungok, "CheckBox_aktprüpfung_funktionsprüfungok")
        Me.CheckBox_aktprüpfung_funktionsprüfungok.Name = "CheckBox_aktprüpfung_funktionsprüfungok"
        Me.CheckBox_aktprüpfung_funktionsprüfungok.UseVisualStyleBackColor = True
        '
        'CheckBox_aktprüpfung_sichtprüfungok
        '
        Me.CheckBox_aktprüpfung_sichtprüfungok.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.PrüfungBindingSource, "Sichtprüfung_OK", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged, False))
        resources.ApplyResources(Me.CheckBox_aktprüpfung_sichtprüfungok, "CheckBox_aktprüpfung_sichtprüfungok")
        Me.CheckBox_aktprüpfung_sichtprüfungok.Name = "CheckBox_aktprüpfung_sichtprüfungok"
        Me.CheckBox_aktprüpfung_sichtprüfungok.UseVisualStyleBackColor = True
        '
        'IDTextBox
        '
        Me.IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "ID", True))
        resources.ApplyResources(Me.IDTextBox, "IDTextBox")
        Me.IDTextBox.Name = "IDTextBox"
        '
        'PrüfungBindingNavigator
        '
        Me.PrüfungBindingNavigator.AddNewItem = Nothing
        Me.PrüfungBindingNavigator.BindingSource = Me.PrüfungBindingSource
        Me.PrüfungBindingNavigator.CountItem = Me.BindingNavigatorCountItem2
        Me.PrüfungBindingNavigator.DeleteItem = Nothing
        Me.PrüfungBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorSeparator6, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorSeparator7, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8, Me.ToolStripButton_aktprüfung_datenholen, Me.ToolStripButton_aktprüfung_prüfunglöschen, Me.ToolStripSeparator16, Me.ToolStripButton_aktprüfung_prüfbericht, Me.ToolStripButton_druckvorschau, Me.ToolStripButton_druck, Me.ToolStripSeparator15})
        resources.ApplyResources(Me.PrüfungBindingNavigator, "PrüfungBindingNavigator")
        Me.PrüfungBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.PrüfungBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.PrüfungBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.PrüfungBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.PrüfungBindingNavigator.Name = "PrüfungBindingNavigator"
        Me.PrüfungBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem2
        '
        'BindingNavigatorCountItem2
        '
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        resources.ApplyResources(Me.BindingNavigatorCountItem2, "BindingNavigatorCountItem2")
        '
        'BindingNavigatorMoveFirstItem2
        '
        Me.BindingNavigatorMoveFirstItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveFirstItem2, "BindingNavigatorMoveFirstItem2")
        Me.BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2"
        '
        'BindingNavigatorMovePreviousItem2
        '
        Me.BindingNavigatorMovePreviousItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMovePreviousItem2, "BindingNavigatorMovePreviousItem2")
        Me.BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2"
        '
        'BindingNavigatorSeparator6
        '
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        resources.ApplyResources(Me.BindingNavigatorSeparator6, "BindingNavigatorSeparator6")
        '
        'BindingNavigatorPositionItem2
        '
        resources.ApplyResources(Me.BindingNavigatorPositionItem2, "BindingNavigatorPositionItem2")
        Me.BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2"
        '
        'BindingNavigatorSeparator7
        '
        Me.BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7"
        resources.ApplyResources(Me.BindingNavigatorSeparator7, "BindingNavigatorSeparator7")
        '
        'BindingNavigatorMoveNextItem2
        '
        Me.BindingNavigatorMoveNextItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveNextItem2, "BindingNavigatorMoveNextItem2")
        Me.BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2"
        '
        'BindingNavigatorMoveLastItem2
        '
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.BindingNavigatorMoveLastItem2, "BindingNavigatorMoveLastItem2")
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        '
        'BindingNavigatorSeparator8
        '
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        resources.ApplyResources(Me.BindingNavigatorSeparator8, "BindingNavigatorSeparator8")
        '
        'ToolStripButton_aktprüfung_datenholen
        '
        Me.ToolStripButton_aktprüfung_datenholen.Image = My.Resources.Resources.bullet_go
        resources.ApplyResources(Me.ToolStripButton_aktprüfung_datenholen, "ToolStripButton_aktprüfung_datenholen")
        Me.ToolStripButton_aktprüfung_datenholen.Name = "ToolStripButton_aktprüfung_datenholen"
        '
        'ToolStripButton_aktprüfung_prüfunglöschen
        '
        Me.ToolStripButton_aktprüfung_prüfunglöschen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_aktprüfung_prüfunglöschen.Image = My.Resources.Resources.delete
        resources.ApplyResources(Me.ToolStripButton_aktprüfung_prüfunglöschen, "ToolStripButton_aktprüfung_prüfunglöschen")
        Me.ToolStripButton_aktprüfung_prüfunglöschen.Name = "ToolStripButton_aktprüfung_prüfunglöschen"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        resources.ApplyResources(Me.ToolStripSeparator16, "ToolStripSeparator16")
        '
        'ToolStripButton_aktprüfung_prüfbericht
        '
        Me.ToolStripButton_aktprüfung_prüfbericht.Name = "ToolStripButton_aktprüfung_prüfbericht"
        resources.ApplyResources(Me.ToolStripButton_aktprüfung_prüfbericht, "ToolStripButton_aktprüfung_prüfbericht")
        '
        'ToolStripButton_druckvorschau
        '
        Me.ToolStripButton_druckvorschau.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.ToolStripButton_druckvorschau, "ToolStripButton_druckvorschau")
        Me.ToolStripButton_druckvorschau.Name = "ToolStripButton_druckvorschau"
        '
        'ToolStripButton_druck
        '
        Me.ToolStripButton_druck.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton_druck.Image = My.Resources.Resources.printer
        resources.ApplyResources(Me.ToolStripButton_druck, "ToolStripButton_druck")
        Me.ToolStripButton_druck.Name = "ToolStripButton_druck"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        resources.ApplyResources(Me.ToolStripSeparator15, "ToolStripSeparator15")
        '
        'PrüfnummerTextBox
        '
        Me.PrüfnummerTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "Prüfungsnummer", True))
        resources.ApplyResources(Me.PrüfnummerTextBox, "PrüfnummerTextBox")
        Me.PrüfnummerTextBox.Name = "PrüfnummerTextBox"
        '
        'Label_aktprüpfung_grenzwerte
        '
        resources.ApplyResources(Me.Label_aktprüpfung_grenzwerte, "Label_aktprüpfung_grenzwerte")
        Me.Label_aktprüpfung_grenzwerte.Name = "Label_aktprüpfung_grenzwerte"
        '
        'Label_aktprüpfung_messwerte
        '
        resources.ApplyResources(Me.Label_aktprüpfung_messwerte, "Label_aktprüpfung_messwerte")
        Me.Label_aktprüpfung_messwerte.Name = "Label_aktprüpfung_messwerte"
        '
        'ScannerTextBox
        '
        resources.ApplyResources(Me.ScannerTextBox, "ScannerTextBox")
        Me.ScannerTextBox.Name = "ScannerTextBox"
        Me.ScannerTextBox.ReadOnly = True
        '
        'NormTextBox
        '
        Me.NormTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "Prüfnorm", True))
        resources.ApplyResources(Me.NormTextBox, "NormTextBox")
        Me.NormTextBox.Name = "NormTextBox"
        Me.NormTextBox.ReadOnly = True
        '
        'SKTextBox
        '
        Me.SKTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "SK", True))
        resources.ApplyResources(Me.SKTextBox, "SKTextBox")
        Me.SKTextBox.Name = "SKTextBox"
        '
        'Prüfling_IDTextBox
        '
        Me.Prüfling_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "Prüfling_ID", True))
        AddHandler Me.Prüfling_IDTextBox.DataBindings(0).Parse, AddressOf Me.Leerfeld_Parse
        resources.ApplyResources(Me.Prüfling_IDTextBox, "Prüfling_IDTextBox")
        Me.Prüfling_IDTextBox.Name = "Prüfling_IDTextBox"
        '
        'Prüfgerät_ändern_Btn
        '
        resources.ApplyResources(Me.Prüfgerät_ändern_Btn, "Prüfgerät_ändern_Btn")
        Me.Prüfgerät_ändern_Btn.Name = "Prüfgerät_ändern_Btn"
        Me.Prüfgerät_ändern_Btn.UseVisualStyleBackColor = True
        '
        'Prüfgerät_IDTextBox
        '
        Me.Prüfgerät_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "Prüfgerät_ID", True))
        AddHandler Me.Prüfgerät_IDTextBox.DataBindings(0).Parse, AddressOf Me.Leerfeld_Parse
        resources.ApplyResources(Me.Prüfgerät_IDTextBox, "Prüfgerät_IDTextBox")
        Me.Prüfgerät_IDTextBox.Name = "Prüfgerät_IDTextBox"
        '
        'PrüferTextBox
        '
        resources.ApplyResources(Me.PrüferTextBox, "PrüferTextBox")
        Me.PrüferTextBox.Name = "PrüferTextBox"
        Me.PrüferTextBox.ReadOnly = True
        '
        'KundeTextBox
        '
        Me.KundeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüflingBindingSource, "Kunde", True))
        resources.ApplyResources(Me.KundeTextBox, "KundeTextBox")
        Me.KundeTextBox.Name = "KundeTextBox"
        Me.KundeTextBox.ReadOnly = True
        '
        'PrüflingTextBox
        '
        resources.ApplyResources(Me.PrüflingTextBox, "PrüflingTextBox")
        Me.PrüflingTextBox.Name = "PrüflingTextBox"
        Me.PrüflingTextBox.ReadOnly = True
        '
        'Prüfer_IDTextBox
        '
        Me.Prüfer_IDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "Prüfer_ID", True))
        AddHandler Me.Prüfer_IDTextBox.DataBindings(0).Parse, AddressOf Me.Leerfeld_Parse
        resources.ApplyResources(Me.Prüfer_IDTextBox, "Prüfer_IDTextBox")
        Me.Prüfer_IDTextBox.Name = "Prüfer_IDTextBox"
        '
        'Prüfling_ändern_btn
        '
        resources.ApplyResources(Me.Prüfling_ändern_btn, "Prüfling_ändern_btn")
        Me.Prüfling_ändern_btn.Name = "Prüfling_ändern_btn"
        Me.Prüfling_ändern_btn.UseVisualStyleBackColor = True
        '
        'Prüfer_ändern
        '
        resources.ApplyResources(Me.Prüfer_ändern, "Prüfer_ändern")
        Me.Prüfer_ändern.Name = "Prüfer_ändern"
        Me.Prüfer_ändern.UseVisualStyleBackColor = True
        '
        'Label_aktprüpfung_ergebnis
        '
        resources.ApplyResources(Me.Label_aktprüpfung_ergebnis, "Label_aktprüpfung_ergebnis")
        Me.Label_aktprüpfung_ergebnis.Name = "Label_aktprüpfung_ergebnis"
        '
        'Label_aktprüpfung_prüfling
        '
        resources.ApplyResources(Me.Label_aktprüpfung_prüfling, "Label_aktprüpfung_prüfling")
        Me.Label_aktprüpfung_prüfling.Name = "Label_aktprüpfung_prüfling"
        '
        'I_ABLGWTextBox
        '
        Me.I_ABLGWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "GW_I-ABL", True))
        AddHandler Me.I_ABLGWTextBox.DataBindings(0).Parse, AddressOf Me.Leerfeld_Parse
        resources.ApplyResources(Me.I_ABLGWTextBox, "I_ABLGWTextBox")
        Me.I_ABLGWTextBox.Name = "I_ABLGWTextBox"
        '
        'I_ERSGWTextBox
        '
        Me.I_ERSGWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "GW_I-ERS", True))
        AddHandler Me.I_ERSGWTextBox.DataBindings(0).Parse, AddressOf Me.Leerfeld_Parse
        resources.ApplyResources(Me.I_ERSGWTextBox, "I_ERSGWTextBox")
        Me.I_ERSGWTextBox.Name = "I_ERSGWTextBox"
        '
        'R_ISOGWTextBox
        '
        Me.R_ISOGWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "GW_R-ISO", True))
        AddHandler Me.R_ISOGWTextBox.DataBindings(0).Parse, AddressOf Me.Leerfeld_Parse
        resources.ApplyResources(Me.R_ISOGWTextBox, "R_ISOGWTextBox")
        Me.R_ISOGWTextBox.Name = "R_ISOGWTextBox"
        '
        'R_PEGWTextBox
        '
        Me.R_PEGWTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "GW_R-PE", True))
        AddHandler Me.R_PEGWTextBox.DataBindings(0).Parse, AddressOf Me.Leerfeld_Parse
        resources.ApplyResources(Me.R_PEGWTextBox, "R_PEGWTextBox")
        Me.R_PEGWTextBox.Name = "R_PEGWTextBox"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'I_ABLTextBox
        '
        Me.I_ABLTextBox.AccessibleRole = System.Windows.Forms.AccessibleRole.RowHeader
        Me.I_ABLTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "I-ABL", True))
        AddHandler Me.I_ABLTextBox.DataBindings(0).Parse, AddressOf Me.Leerfeld_Parse
        resources.ApplyResources(Me.I_ABLTextBox, "I_ABLTextBox")
        Me.I_ABLTextBox.Name = "I_ABLTextBox"
        Me.I_ABLTextBox.ReadOnly = True
        '
        'I_ERSTextBox
        '
        Me.I_ERSTextBox.AccessibleRole = System.Windows.Forms.AccessibleRole.RowHeader
        Me.I_ERSTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "I-ERS", True))
        AddHandler Me.I_ERSTextBox.DataBindings(0).Parse, AddressOf Me.Leerfeld_Parse
        resources.ApplyResources(Me.I_ERSTextBox, "I_ERSTextBox")
        Me.I_ERSTextBox.Name = "I_ERSTextBox"
        Me.I_ERSTextBox.ReadOnly = True
        '
        'R_ISOTextBox
        '
        Me.R_ISOTextBox.AccessibleRole = System.Windows.Forms.AccessibleRole.RowHeader
        Me.R_ISOTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "R-ISO", True))
        AddHandler Me.R_ISOTextBox.DataBindings(0).Parse, AddressOf Me.Leerfeld_Parse
        resources.ApplyResources(Me.R_ISOTextBox, "R_ISOTextBox")
        Me.R_ISOTextBox.Name = "R_ISOTextBox"
        Me.R_ISOTextBox.ReadOnly = True
        '
        'R_PETextBox
        '
        Me.R_PETextBox.AccessibleRole = System.Windows.Forms.AccessibleRole.RowHeader
        Me.R_PETextBox.BackColor = System.Drawing.SystemColors.Control
        Me.R_PETextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "R-PE", True))
        AddHandler Me.R_PETextBox.DataBindings(0).Parse, AddressOf Me.Leerfeld_Parse
        Me.R_PETextBox.ForeColor = System.Drawing.SystemColors.WindowText
        resources.ApplyResources(Me.R_PETextBox, "R_PETextBox")
        Me.R_PETextBox.Name = "R_PETextBox"
        Me.R_PETextBox.ReadOnly = True
        '
        'TextBox_aktprüpfung_bemerkung
        '
        Me.TextBox_aktprüpfung_bemerkung.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüfungBindingSource, "Bemerkung", True))
        resources.ApplyResources(Me.TextBox_aktprüpfung_bemerkung, "TextBox_aktprüpfung_bemerkung")
        Me.TextBox_aktprüpfung_bemerkung.Name = "TextBox_aktprüpfung_bemerkung"
        '
        'PrüfdatumDateTimePicker
        '
        Me.PrüfdatumDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PrüfungBindingSource, "Prüfdatum", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Date.Today))
        Me.PrüfdatumDateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        resources.ApplyResources(Me.PrüfdatumDateTimePicker, "PrüfdatumDateTimePicker")
        Me.PrüfdatumDateTimePicker.Name = "PrüfdatumDateTimePicker"
        '
        'PrüfgerätTextBox
        '
        resources.ApplyResources(Me.PrüfgerätTextBox, "PrüfgerätTextBox")
        Me.PrüfgerätTextBox.Name = "PrüfgerätTextBox"
        Me.PrüfgerätTextBox.ReadOnly = True
        '
        'TabPage_übersicht
        '
        resources.ApplyResources(Me.TabPage_übersicht, "TabPage_übersicht")
        Me.TabPage_übersicht.Controls.Add(Me.Prüfung_ÜbersichtDataGridView)
        Me.TabPage_übersicht.Controls.Add(Me.Panel1)
        Me.TabPage_übersicht.Controls.Add(Me.PrüfungUebersichtBindingNavigator)
        Me.TabPage_übersicht.Controls.Add(Me.PrüfungDataGridView)
        Me.TabPage_übersicht.Name = "TabPage_übersicht"
        Me.TabPage_übersicht.UseVisualStyleBackColor = True
        '
        'Prüfung_ÜbersichtDataGridView
        '
        Me.Prüfung_ÜbersichtDataGridView.AllowUserToAddRows = False
        Me.Prüfung_ÜbersichtDataGridView.AllowUserToDeleteRows = False
        Me.Prüfung_ÜbersichtDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Prüfung_ÜbersichtDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Prüfung_ÜbersichtDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Seriendruck, Me.ID, Me.PrüfNr, Me.Prüfling, Me.Kunde, Me.Prüfdatum, Me.Prüfung, Me.Prüfnorm, Me.Prüfer, Me.Bemerkung, Me.Prüfling_Hersteller, Me.Prüfling_Seriennummer, Me.Prüfling_Schutzklasse, Me.Prüfling_Scannernummer, Me.Prüfling_Standort, Me.Prüfling_Prüfintervall})
        resources.ApplyResources(Me.Prüfung_ÜbersichtDataGridView, "Prüfung_ÜbersichtDataGridView")
        Me.Prüfung_ÜbersichtDataGridView.Name = "Prüfung_ÜbersichtDataGridView"
        Me.Prüfung_ÜbersichtDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        '
        'Seriendruck
        '
        resources.ApplyResources(Me.Seriendruck, "Seriendruck")
        Me.Seriendruck.Name = "Seriendruck"
        '
        'ID
        '
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.ID.DefaultCellStyle = DataGridViewCellStyle1
        resources.ApplyResources(Me.ID, "ID")
        Me.ID.Name = "ID"
        Me.ID.ReadOnly = True
        '
        'PrüfNr
        '
        resources.ApplyResources(Me.PrüfNr, "PrüfNr")
        Me.PrüfNr.Name = "PrüfNr"
        Me.PrüfNr.ReadOnly = True
        '
        'Prüfling
        '
        resources.ApplyResources(Me.Prüfling, "Prüfling")
        Me.Prüfling.Name = "Prüfling"
        Me.Prüfling.ReadOnly = True
        '
        'Kunde
        '
        resources.ApplyResources(Me.Kunde, "Kunde")
        Me.Kunde.Name = "Kunde"
        Me.Kunde.ReadOnly = True
        '
        'Prüfdatum
        '
        DataGridViewCellStyle2.NullValue = Nothing
        Me.Prüfdatum.DefaultCellStyle = DataGridViewCellStyle2
        resources.ApplyResources(Me.Prüfdatum, "Prüfdatum")
        Me.Prüfdatum.Name = "Prüfdatum"
        '
        'Prüfung
        '
        resources.ApplyResources(Me.Prüfung, "Prüfung")
        Me.Prüfung.Name = "Prüfung"
        Me.Prüfung.ReadOnly = True
        Me.Prüfung.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.Prüfung.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'Prüfnorm
        '
        resources.ApplyResources(Me.Prüfnorm, "Prüfnorm")
        Me.Prüfnorm.Name = "Prüfnorm"
        Me.Prüfnorm.ReadOnly = True
        '
        'Prüfer
        '
        resources.ApplyResources(Me.Prüfer, "Prüfer")
        Me.Prüfer.Name = "Prüfer"
        Me.Prüfer.ReadOnly = True
        '
        'Bemerkung
        '
        resources.ApplyResources(Me.Bemerkung, "Bemerkung")
        Me.Bemerkung.Name = "Bemerkung"
        Me.Bemerkung.ReadOnly = True
        '
        'Prüfling_Hersteller
        '
        resources.ApplyResources(Me.Prüfling_Hersteller, "Prüfling_Hersteller")
        Me.Prüfling_Hersteller.Name = "Prüfling_Hersteller"
        Me.Prüfling_Hersteller.ReadOnly = True
        '
        'Prüfling_Seriennummer
        '
        resources.ApplyResources(Me.Prüfling_Seriennummer, "Prüfling_Seriennummer")
        Me.Prüfling_Seriennummer.Name = "Prüfling_Seriennummer"
        Me.Prüfling_Seriennummer.ReadOnly = True
        '
        'Prüfling_Schutzklasse
        '
        resources.ApplyResources(Me.Prüfling_Schutzklasse, "Prüfling_Schutzklasse")
        Me.Prüfling_Schutzklasse.Name = "Prüfling_Schutzklasse"
        Me.Prüfling_Schutzklasse.ReadOnly = True
        '
        'Prüfling_Scannernummer
        '
        resources.ApplyResources(Me.Prüfling_Scannernummer, "Prüfling_Scannernummer")
        Me.Prüfling_Scannernummer.Name = "Prüfling_Scannernummer"
        '
        'Prüfling_Standort
        '
        resources.ApplyResources(Me.Prüfling_Standort, "Prüfling_Standort")
        Me.Prüfling_Standort.Name = "Prüfling_Standort"
        '
        'Prüfling_Prüfintervall
        '
        resources.ApplyResources(Me.Prüfling_Prüfintervall, "Prüfling_Prüfintervall")
        Me.Prüfling_Prüfintervall.Name = "Prüfling_Prüfintervall"
        Me.Prüfling_Prüfintervall.ReadOnly = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DateTimePicker)
        Me.Panel1.Controls.Add(Me.anwendenBtn)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.IDLabel9)
        Me.Panel1.Controls.Add(Me.IDLabel8)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'DateTimePicker
        '
        Me.DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        resources.ApplyResources(Me.DateTimePicker, "DateTimePicker")
        Me.DateTimePicker.Name = "DateTimePicker"
        '
        'anwendenBtn
        '
        resources.ApplyResources(Me.anwendenBtn, "anwendenBtn")
        Me.anwendenBtn.Name = "anwendenBtn"
        Me.anwendenBtn.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {resources.GetString("ComboBox3.Items"), resources.GetString("ComboBox3.Items1")})
        resources.ApplyResources(Me.ComboBox3, "ComboBox3")
        Me.ComboBox3.Name = "ComboBox3"
        '
        'IDLabel9
        '
        Me.IDLabel9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KundeBindingSource, "ID", True))
        resources.ApplyResources(Me.IDLabel9, "IDLabel9")
        Me.IDLabel9.Name = "IDLabel9"
        '
        'IDLabel8
        '
        Me.IDLabel8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PrüferBindingSource, "ID", True))
        resources.ApplyResources(Me.IDLabel8, "IDLabel8")
        Me.IDLabel8.Name = "IDLabel8"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'ComboBox2
        '
        Me.ComboBox2.DataSource = Me.PrüferBindingSource
        Me.ComboBox2.DisplayMember = "Name"
        Me.ComboBox2.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox2, "ComboBox2")
        Me.ComboBox2.Name = "ComboBox2"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.KundeBindingSource
        Me.ComboBox1.DisplayMember = "Name"
        Me.ComboBox1.FormattingEnabled = True
        resources.ApplyResources(Me.ComboBox1, "ComboBox1")
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'PrüfungUebersichtBindingNavigator
        '
        Me.PrüfungUebersichtBindingNavigator.AddNewItem = Nothing
        Me.PrüfungUebersichtBindingNavigator.CountItem = Nothing
        Me.PrüfungUebersichtBindingNavigator.DeleteItem = Nothing
        Me.PrüfungUebersichtBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel4, Me.SeriendruckVorschauButton, Me.SeriendruckDruckButton, Me.ToolStripSeparator22, Me.ToolStripLabel3, Me.SeriendruckAnzahlLabel, Me.ToolStripSeparator21, Me.ToolStripButton_allemarkieren, Me.ToolStripButton_markierungaufheben, Me.ToolStripSeparator19, Me.PrüfungÜbersichtFilterBtn})
        Me.PrüfungUebersichtBindingNavigator.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        resources.ApplyResources(Me.PrüfungUebersichtBindingNavigator, "PrüfungUebersichtBindingNavigator")
        Me.PrüfungUebersichtBindingNavigator.MoveFirstItem = Nothing
        Me.PrüfungUebersichtBindingNavigator.MoveLastItem = Nothing
        Me.PrüfungUebersichtBindingNavigator.MoveNextItem = Nothing
        Me.PrüfungUebersichtBindingNavigator.MovePreviousItem = Nothing
        Me.PrüfungUebersichtBindingNavigator.Name = "PrüfungUebersichtBindingNavigator"
        Me.PrüfungUebersichtBindingNavigator.PositionItem = Nothing
        '
        'ToolStripLabel4
        '
        Me.ToolStripLabel4.Name = "ToolStripLabel4"
        resources.ApplyResources(Me.ToolStripLabel4, "ToolStripLabel4")
        '
        'SeriendruckVorschauButton
        '
        Me.SeriendruckVorschauButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        resources.ApplyResources(Me.SeriendruckVorschauButton, "SeriendruckVorschauButton")
        Me.SeriendruckVorschauButton.Name = "SeriendruckVorschauButton"
        '
        'SeriendruckDruckButton
        '
        Me.SeriendruckDruckButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SeriendruckDruckButton.Image = My.Resources.Resources.printer
        resources.ApplyResources(Me.SeriendruckDruckButton, "SeriendruckDruckButton")
        Me.SeriendruckDruckButton.Name = "SeriendruckDruckButton"
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        resources.ApplyResources(Me.ToolStripSeparator22, "ToolStripSeparator22")
        '
        'ToolStripLabel3
        '
        Me.ToolStripLabel3.Name = "ToolStripLabel3"
        resources.ApplyResources(Me.ToolStripLabel3, "ToolStripLabel3")
        '
        'SeriendruckAnzahlLabel
        '
        Me.SeriendruckAnzahlLabel.Name = "SeriendruckAnzahlLabel"
        resources.ApplyResources(Me.SeriendruckAnzahlLabel, "SeriendruckAnzahlLabel")
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        resources.ApplyResources(Me.ToolStripSeparator21, "ToolStripSeparator21")
        '
        'ToolStripButton_allemarkieren
        '
        Me.ToolStripButton_allemarkieren.Image = My.Resources.Resources.add
        resources.ApplyResources(Me.ToolStripButton_allemarkieren, "ToolStripButton_allemarkieren")
        Me.ToolStripButton_allemarkieren.Name = "ToolStripButton_allemarkieren"
        '
        'ToolStripButton_markierungaufheben
        '
        Me.ToolStripButton_markierungaufheben.Image = My.Resources.Resources.delete
        resources.ApplyResources(Me.ToolStripButton_markierungaufheben, "ToolStripButton_markierungaufheben")
        Me.ToolStripButton_markierungaufheben.Name = "ToolStripButton_markierungaufheben"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        resources.ApplyResources(Me.ToolStripSeparator19, "ToolStripSeparator19")
        '
        'PrüfungÜbersichtFilterBtn
        '
        Me.PrüfungÜbersichtFilterBtn.Checked = True
        Me.PrüfungÜbersichtFilterBtn.CheckState = System.Windows.Forms.CheckState.Checked
        Me.PrüfungÜbersichtFilterBtn.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.PrüfungÜbersichtFilterBtn, "PrüfungÜbersichtFilterBtn")
        Me.PrüfungÜbersichtFilterBtn.Name = "PrüfungÜbersichtFilterBtn"
        '
        'PrüfungDataGridView
        '
        Me.PrüfungDataGridView.AllowUserToAddRows = False
        Me.PrüfungDataGridView.AllowUserToDeleteRows = False
        Me.PrüfungDataGridView.AutoGenerateColumns = False
        Me.PrüfungDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.PrüfungDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PrüfungDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn43, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.Prüfungsnummer, Me.DataGridViewTextBoxColumn38})
        Me.PrüfungDataGridView.DataSource = Me.PrüfungBindingSource
        resources.ApplyResources(Me.PrüfungDataGridView, "PrüfungDataGridView")
        Me.PrüfungDataGridView.MultiSelect = False
        Me.PrüfungDataGridView.Name = "PrüfungDataGridView"
        Me.PrüfungDataGridView.ReadOnly = True
        Me.PrüfungDataGridView.RowTemplate.ReadOnly = True
        Me.PrüfungDataGridView.VirtualMode = True
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn39, "DataGridViewTextBoxColumn39")
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        Me.DataGridViewTextBoxColumn39.ReadOnly = True
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "Prüfling_ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn41, "DataGridViewTextBoxColumn41")
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        Me.DataGridViewTextBoxColumn41.ReadOnly = True
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "Prüfer_ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn40, "DataGridViewTextBoxColumn40")
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        Me.DataGridViewTextBoxColumn40.ReadOnly = True
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "Prüfgerät_ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn44, "DataGridViewTextBoxColumn44")
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        Me.DataGridViewTextBoxColumn44.ReadOnly = True
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "Prüfdatum"
        DataGridViewCellStyle3.Format = "d"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.DataGridViewTextBoxColumn19.DefaultCellStyle = DataGridViewCellStyle3
        resources.ApplyResources(Me.DataGridViewTextBoxColumn19, "DataGridViewTextBoxColumn19")
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        Me.DataGridViewTextBoxColumn19.ReadOnly = True
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "Prüfnorm"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn42, "DataGridViewTextBoxColumn42")
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        Me.DataGridViewTextBoxColumn42.ReadOnly = True
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "I-ABL"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn20, "DataGridViewTextBoxColumn20")
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        Me.DataGridViewTextBoxColumn20.ReadOnly = True
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "R-PE"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn36, "DataGridViewTextBoxColumn36")
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        Me.DataGridViewTextBoxColumn36.ReadOnly = True
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "I-ERS"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn37, "DataGridViewTextBoxColumn37")
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        Me.DataGridViewTextBoxColumn37.ReadOnly = True
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "R-ISO"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn43, "DataGridViewTextBoxColumn43")
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        Me.DataGridViewTextBoxColumn43.ReadOnly = True
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "Sichtprüfung_OK"
        Me.DataGridViewCheckBoxColumn1.FalseValue = ""
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn1, "DataGridViewCheckBoxColumn1")
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        Me.DataGridViewCheckBoxColumn1.ReadOnly = True
        Me.DataGridViewCheckBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.DataGridViewCheckBoxColumn1.TrueValue = ""
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "Funktionsprüfung_OK"
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn2, "DataGridViewCheckBoxColumn2")
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        Me.DataGridViewCheckBoxColumn2.ReadOnly = True
        Me.DataGridViewCheckBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "Prüfung_OK"
        resources.ApplyResources(Me.DataGridViewCheckBoxColumn3, "DataGridViewCheckBoxColumn3")
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        Me.DataGridViewCheckBoxColumn3.ReadOnly = True
        Me.DataGridViewCheckBoxColumn3.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "GW_I-ABL"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn46, "DataGridViewTextBoxColumn46")
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        Me.DataGridViewTextBoxColumn46.ReadOnly = True
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "GW_R-ISO"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn47, "DataGridViewTextBoxColumn47")
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        Me.DataGridViewTextBoxColumn47.ReadOnly = True
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "GW_R-PE"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn48, "DataGridViewTextBoxColumn48")
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        Me.DataGridViewTextBoxColumn48.ReadOnly = True
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "GW_I-ERS"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn49, "DataGridViewTextBoxColumn49")
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        Me.DataGridViewTextBoxColumn49.ReadOnly = True
        '
        'Prüfungsnummer
        '
        Me.Prüfungsnummer.DataPropertyName = "Prüfungsnummer"
        resources.ApplyResources(Me.Prüfungsnummer, "Prüfungsnummer")
        Me.Prüfungsnummer.Name = "Prüfungsnummer"
        Me.Prüfungsnummer.ReadOnly = True
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "Bemerkung"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn38, "DataGridViewTextBoxColumn38")
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        Me.DataGridViewTextBoxColumn38.ReadOnly = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.DefaultExt = """bmp"""
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        Me.OpenFileDialog1.RestoreDirectory = True
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "ID"
        resources.ApplyResources(Me.DataGridViewTextBoxColumn1, "DataGridViewTextBoxColumn1")
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'FirmaTableAdapter
        '
        Me.FirmaTableAdapter.ClearBeforeFill = True
        '
        'PrüferTableAdapter
        '
        Me.PrüferTableAdapter.ClearBeforeFill = True
        '
        'KundeTableAdapter
        '
        Me.KundeTableAdapter.ClearBeforeFill = True
        '
        'IDTableAdapter
        '
        Me.IDTableAdapter.ClearBeforeFill = True
        '
        'PrüfgerätTableAdapter
        '
        Me.PrüfgerätTableAdapter.ClearBeforeFill = True
        '
        'PrüflingTableAdapter
        '
        Me.PrüflingTableAdapter.ClearBeforeFill = True
        '
        'PrüfungTableAdapter
        '
        Me.PrüfungTableAdapter.ClearBeforeFill = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        resources.ApplyResources(Me.UpdateToolStripMenuItem, "UpdateToolStripMenuItem")
        '
        'Form_main
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "Form_main"
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.TabPage_stammdaten.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage_firma.ResumeLayout(False)
        Me.TabPage_firma.PerformLayout()
        Me.Panel_firma.ResumeLayout(False)
        Me.Panel_firma.PerformLayout()
        CType(Me.FirmaBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TvtdbDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView_firma_id, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.IDBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_firma_logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator_firma, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_firma.ResumeLayout(False)
        Me.BindingNavigator_firma.PerformLayout()
        Me.TabPage_prüfer.ResumeLayout(False)
        Me.TabPage_prüfer.PerformLayout()
        Me.Panel_prüfer.ResumeLayout(False)
        Me.Panel_prüfer.PerformLayout()
        CType(Me.DataGridView_prüfer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrüferBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator_prüfer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_prüfer.ResumeLayout(False)
        Me.BindingNavigator_prüfer.PerformLayout()
        Me.TabPage_kunden.ResumeLayout(False)
        Me.TabPage_kunden.PerformLayout()
        CType(Me.DataGridView_kunde, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KundeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator_kunde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_kunde.ResumeLayout(False)
        Me.BindingNavigator_kunde.PerformLayout()
        Me.TabPage_prüfgerät.ResumeLayout(False)
        Me.TabPage_prüfgerät.PerformLayout()
        CType(Me.DataGridView_prüfgerät, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrüfgerätBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_prüfgerät, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator_prüfgerät, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator_prüfgerät.ResumeLayout(False)
        Me.BindingNavigator_prüfgerät.PerformLayout()
        Me.TabPage_prüflinge.ResumeLayout(False)
        Me.TabPage_prüflinge.PerformLayout()
        CType(Me.DataGridView_prüfling, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SKMenuStrip.ResumeLayout(False)
        CType(Me.PrüflingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrüflingBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrüflingBindingNavigator.ResumeLayout(False)
        Me.PrüflingBindingNavigator.PerformLayout()
        Me.TabPage_prüfung.ResumeLayout(False)
        Me.TabControl3.ResumeLayout(False)
        Me.TabPage_aktprüfung.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PrüfungBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrüfungBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrüfungBindingNavigator.ResumeLayout(False)
        Me.PrüfungBindingNavigator.PerformLayout()
        Me.TabPage_übersicht.ResumeLayout(False)
        Me.TabPage_übersicht.PerformLayout()
        CType(Me.Prüfung_ÜbersichtDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PrüfungUebersichtBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PrüfungUebersichtBindingNavigator.ResumeLayout(False)
        Me.PrüfungUebersichtBindingNavigator.PerformLayout()
        CType(Me.PrüfungDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton_menü_speichern As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_menü_beenden As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_menü_VDETester As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_menü_datenholen As System.Windows.Forms.ToolStripButton
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem_Datei As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_speichern As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ImportToolStripMenuItem_Import As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_export As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_druckeinstellung As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem_beenden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_ansicht As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_stammdaten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_firma As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_prüfer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_prüfgerät As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_kunden As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_prüfling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_prüfung As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_extra As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_VDEtester As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_datenholen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_optionen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpracheToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_hilfe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem_über As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VDETesterSuchenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatenVonVDETesterHolenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DatenbankToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel_db As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel8 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel_stat As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar_save As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel4 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_stammdaten As System.Windows.Forms.TabPage
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_firma As System.Windows.Forms.TabPage
    Friend WithEvents Panel_firma As System.Windows.Forms.Panel
    Friend WithEvents Label_Module1_atPort As System.Windows.Forms.Label
    Friend WithEvents Label_Module1_error As System.Windows.Forms.Label
    Friend WithEvents Label_firma_id1 As System.Windows.Forms.Label
    Friend WithEvents FirmaBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TvtdbDataSet As WindowsApplication1.tvtdbDataSet
    Friend WithEvents DataGridView_firma_id As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Version As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Button_firma_logoladen As System.Windows.Forms.Button
    Friend WithEvents PictureBox_firma_logo As System.Windows.Forms.PictureBox
    Friend WithEvents TextBox_firma_bemerkung As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_firma_fax As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_firma_telefon As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_firma_ort As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_firma_plz As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_firma_strasse As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_firma_name As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator_firma As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem_firma As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem_firma As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem_firma As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem_firma As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem_firma As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem_firma As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_firma_add As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_firma_löschen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabPage_prüfer As System.Windows.Forms.TabPage
    Friend WithEvents Panel_prüfer As System.Windows.Forms.Panel
    Friend WithEvents DataGridView_prüfer As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrüferBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label_prüfer_id1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_prüfer_bemerkung As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_prüfer_name As System.Windows.Forms.TextBox
    Friend WithEvents BindingNavigator_prüfer As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem_prüfer As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem_prüfer As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem_prüfer As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem_prüfer As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem_prüfer As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem_prüfer As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_prüfer_add As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_prüfer_löschen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_prüfer_übernehmen As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage_kunden As System.Windows.Forms.TabPage
    Friend WithEvents Label_max7prüfungen As System.Windows.Forms.Label
    Friend WithEvents Label_keineprüfungausgewählt As System.Windows.Forms.Label
    Friend WithEvents Label_unbekannt As System.Windows.Forms.Label
    Friend WithEvents Label_prüflingfehlt As System.Windows.Forms.Label
    Friend WithEvents Label_keineprüfung As System.Windows.Forms.Label
    Friend WithEvents Label_prüfintervall As System.Windows.Forms.Label
    Friend WithEvents Label_nichtbestanden As System.Windows.Forms.Label
    Friend WithEvents Label_bestanden As System.Windows.Forms.Label
    Friend WithEvents Label_keinescannernr2 As System.Windows.Forms.Label
    Friend WithEvents Label_keinescannernr As System.Windows.Forms.Label
    Friend WithEvents Label_scannereintragen As System.Windows.Forms.Label
    Friend WithEvents Label_prüflingwählen As System.Windows.Forms.Label
    Friend WithEvents Label_keinprüfling As System.Windows.Forms.Label
    Friend WithEvents Label_fehlersk_2 As System.Windows.Forms.Label
    Friend WithEvents Label_fehlersk_1 As System.Windows.Forms.Label
    Friend WithEvents Label_SKübernehmen As System.Windows.Forms.Label
    Friend WithEvents Label_prüfgerätnichtgefunden As System.Windows.Forms.Label
    Friend WithEvents Label_prüfgerätwählen As System.Windows.Forms.Label
    Friend WithEvents Label_prüferwählen As System.Windows.Forms.Label
    Friend WithEvents Label_keinprüfer As System.Windows.Forms.Label
    Friend WithEvents Label_Kundenichtvorhanden As System.Windows.Forms.Label
    Friend WithEvents Label_kundeauswaehlen As System.Windows.Forms.Label
    Friend WithEvents Label_eingeben As System.Windows.Forms.Label
    Friend WithEvents Label_nichtgefunden As System.Windows.Forms.Label
    Friend WithEvents Label_abgesteckt As System.Windows.Forms.Label
    Friend WithEvents Label_suche As System.Windows.Forms.Label
    Friend WithEvents Label_löschensicher As System.Windows.Forms.Label
    Friend WithEvents Label_Firmennameeingeben As System.Windows.Forms.Label
    Friend WithEvents Label_Bereit As System.Windows.Forms.Label
    Friend WithEvents Label_speichern As System.Windows.Forms.Label
    Friend WithEvents Label_DBerror As System.Windows.Forms.Label
    Friend WithEvents Label_holen As System.Windows.Forms.Label
    Friend WithEvents Label_nächsten As System.Windows.Forms.Label
    Friend WithEvents Label_suchen As System.Windows.Forms.Label
    Friend WithEvents Label_Branding_description As System.Windows.Forms.Label
    Friend WithEvents DataGridView_kunde As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Info As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KundeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingNavigator_kunde As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel_kunde_anzahl As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton_kunde_movefirst As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_kunde_movevorher As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripTextBox__kunde_aktuelleposition As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_kunde_movenächste As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_kunde_moveletzter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_kunde_add As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_kunde_löschen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_kunden_filter As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripComboBox_kunde_filter As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripTextBox_kunde_filter As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStripButton_kunden_übernehmen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TabPage_prüfgerät As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView_prüfgerät As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents PrüfgerätBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KalibrierdatumTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IDLabel4 As System.Windows.Forms.Label
    Friend WithEvents SeriennummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SW_VersionTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TypTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BezeichnungTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox_prüfgerät As System.Windows.Forms.PictureBox
    Friend WithEvents BindingNavigator_prüfgerät As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem_prüfgerät As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem_prüfgerät As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem_prüfgerät As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem_prüfgerät As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem_prüfgerät As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem_prüfgerät As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator20 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_prüfgerät_vdetestersuchen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_prüfgerät_löschen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_prüfgerät_übernehmen As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage_prüflinge As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView_prüfling As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SKMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SKIIIToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrüflingBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PrüflingBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Prüfling_add_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrüflinglöschenBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Übernehmen_Pl_btn As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage_prüfung As System.Windows.Forms.TabPage
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage_aktprüfung As System.Windows.Forms.TabPage
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_aktprüpfung_Standort As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_aktprüpfung_scanner As System.Windows.Forms.TextBox
    Friend WithEvents Label_aktprüpfung_patientenableitstrom As System.Windows.Forms.Label
    Friend WithEvents Label_aktprüpfung_geraeteableitstrom As System.Windows.Forms.Label
    Friend WithEvents Label_aktprüpfung_warnung As System.Windows.Forms.Label
    Friend WithEvents RISO_200_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label_aktprüpfung_ergebnis1 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_aktprüpfung_ergebnisok As System.Windows.Forms.CheckBox
    Friend WithEvents PrüfungBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CheckBox_aktprüpfung_funktionsprüfungok As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_aktprüpfung_sichtprüfungok As System.Windows.Forms.CheckBox
    Friend WithEvents IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrüfungBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem2 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_aktprüfung_datenholen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_aktprüfung_prüfunglöschen As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_aktprüfung_prüfbericht As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripButton_druckvorschau As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_druck As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrüfnummerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label_aktprüpfung_grenzwerte As System.Windows.Forms.Label
    Friend WithEvents Label_aktprüpfung_messwerte As System.Windows.Forms.Label
    Friend WithEvents ScannerTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NormTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SKTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Prüfling_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Prüfgerät_ändern_Btn As System.Windows.Forms.Button
    Friend WithEvents Prüfgerät_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrüferTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KundeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrüflingTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Prüfer_IDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Prüfling_ändern_btn As System.Windows.Forms.Button
    Friend WithEvents Prüfer_ändern As System.Windows.Forms.Button
    Friend WithEvents Label_aktprüpfung_ergebnis As System.Windows.Forms.Label
    Friend WithEvents Label_aktprüpfung_prüfling As System.Windows.Forms.Label
    Friend WithEvents I_ABLGWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents I_ERSGWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents R_ISOGWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents R_PEGWTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents I_ABLTextBox As System.Windows.Forms.TextBox
    Friend WithEvents I_ERSTextBox As System.Windows.Forms.TextBox
    Friend WithEvents R_ISOTextBox As System.Windows.Forms.TextBox
    Friend WithEvents R_PETextBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_aktprüpfung_bemerkung As System.Windows.Forms.TextBox
    Friend WithEvents PrüfdatumDateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents PrüfgerätTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage_übersicht As System.Windows.Forms.TabPage
    Friend WithEvents Prüfung_ÜbersichtDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Seriendruck As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrüfNr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prüfling As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kunde As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prüfdatum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prüfung As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Prüfnorm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prüfer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bemerkung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prüfling_Hersteller As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prüfling_Seriennummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prüfling_Schutzklasse As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prüfling_Scannernummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prüfling_Standort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prüfling_Prüfintervall As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents anwendenBtn As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents IDLabel9 As System.Windows.Forms.Label
    Friend WithEvents IDLabel8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PrüfungUebersichtBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeriendruckVorschauButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SeriendruckDruckButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator22 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents SeriendruckAnzahlLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripSeparator21 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton_allemarkieren As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton_markierungaufheben As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrüfungÜbersichtFilterBtn As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrüfungDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn41 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn44 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn42 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn43 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Prüfungsnummer As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents FirmaTableAdapter As WindowsApplication1.tvtdbDataSetTableAdapters.FirmaTableAdapter
    Friend WithEvents PrüferTableAdapter As WindowsApplication1.tvtdbDataSetTableAdapters.PrüferTableAdapter
    Friend WithEvents KundeTableAdapter As WindowsApplication1.tvtdbDataSetTableAdapters.KundeTableAdapter
    Friend WithEvents IDTableAdapter As WindowsApplication1.tvtdbDataSetTableAdapters.IDTableAdapter
    Friend WithEvents PrüfgerätTableAdapter As WindowsApplication1.tvtdbDataSetTableAdapters.PrüfgerätTableAdapter
    Friend WithEvents PrüflingTableAdapter As WindowsApplication1.tvtdbDataSetTableAdapters.PrüflingTableAdapter
    Friend WithEvents PrüfungTableAdapter As WindowsApplication1.tvtdbDataSetTableAdapters.PrüfungTableAdapter
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents UpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
