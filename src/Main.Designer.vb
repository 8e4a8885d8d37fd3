Imports C1.Win.C1Command
Imports C1.Win.C1Input
Imports C1.Win.C1SplitContainer
Imports System
Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Partial Class Main
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ds_plantillas = New SMSengine_cliente.ds_plantillas()
        Me.tabMenu = New C1.Win.C1Ribbon.C1Ribbon()
        Me.RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        Me.RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        Me.CrearMensajeTabGroup = New C1.Win.C1Ribbon.RibbonContextualTabGroup()
        Me.tabMenuImpExcel = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup71 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonLabel11 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonLabel21 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonLabel31 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonGroup21 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnSeleccionaArchivo = New C1.Win.C1Ribbon.RibbonButton()
        Me.txt_archivo_excel = New C1.Win.C1Ribbon.RibbonTextBox()
        Me.num_ignorarfilas = New C1.Win.C1Ribbon.RibbonNumericBox()
        Me.RibbonGroup63 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnGenerarMensajes = New C1.Win.C1Ribbon.RibbonButton()
        Me.date_cambiarfecha = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.btn_cambiarfecha = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup32 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnVistaPrevia = New C1.Win.C1Ribbon.RibbonButton()
        Me.btnEnviar = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup8 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.abrirEjemplo_btn = New C1.Win.C1Ribbon.RibbonButton()
        Me.tabMenuImpServidor = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup6 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonGroup51 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonLabel51 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonComboBox11 = New C1.Win.C1Ribbon.RibbonComboBox()
        Me.RibbonGroup611 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonLabel41 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.date_cambiarfecha11 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.RibbonGroup311 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btn_enviar11 = New C1.Win.C1Ribbon.RibbonButton()
        Me.TabMenuPlantillas = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup3 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonLabel1 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.txtBuscarPlantilla = New C1.Win.C1Ribbon.RibbonTextBox()
        Me.btnBuscarPlantillas = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup5 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnMostrarTodasPlantillas = New C1.Win.C1Ribbon.RibbonButton()
        Me.ListasTabGroup = New C1.Win.C1Ribbon.RibbonContextualTabGroup()
        Me.tabMenuListas = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup2 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonLabel2 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonLabel3 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonLabel4 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonGroup7 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.bt_cargar_lista = New C1.Win.C1Ribbon.RibbonButton()
        Me.txt_archivo_excel1 = New C1.Win.C1Ribbon.RibbonTextBox()
        Me.num_ignorarfilas1 = New C1.Win.C1Ribbon.RibbonNumericBox()
        Me.RibbonGroup111 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.txtListaSeleccionada = New C1.Win.C1Ribbon.RibbonTextBox()
        Me.RibbonLabel5 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonGroup9 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonButton3 = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup1 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonButton2 = New C1.Win.C1Ribbon.RibbonButton()
        Me.SeguimientoTabGroup = New C1.Win.C1Ribbon.RibbonContextualTabGroup()
        Me.tabMenuEstadoEnvios = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup12 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnActualizarDashboard = New C1.Win.C1Ribbon.RibbonButton()
        Me.tabMenuEnviados = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup11 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.dateDesde = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.dateHasta = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.butActualizar = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonGroup10 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.RibbonLabel6 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.enviandoIdMensaje = New C1.Win.C1Ribbon.RibbonNumericBox()
        Me.EnviandoBtnCancelar = New C1.Win.C1Ribbon.RibbonButton()
        Me.tabMenuRecibidos = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup112 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.dateDesde2 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.dateHasta2 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.butActualizar2 = New C1.Win.C1Ribbon.RibbonButton()
        Me.tabMenuCargas = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup1121 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.dateDesde3 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.dateHasta3 = New C1.Win.C1Ribbon.RibbonDatePicker()
        Me.butActualizar21 = New C1.Win.C1Ribbon.RibbonButton()
        Me.ConfiguracionTabGroup = New C1.Win.C1Ribbon.RibbonContextualTabGroup()
        Me.tabMenuServidor = New C1.Win.C1Ribbon.RibbonTab()
        Me.RibbonGroup4 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.btnConexion = New C1.Win.C1Ribbon.RibbonButton()
        Me.textConnstring = New C1.Win.C1Ribbon.RibbonTextBox()
        Me.rib_status2 = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonGroup113 = New C1.Win.C1Ribbon.RibbonGroup()
        Me.chk_guardarLog = New C1.Win.C1Ribbon.RibbonCheckBox()
        Me.btn_abrirLog = New C1.Win.C1Ribbon.RibbonButton()
        Me.RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        Me.C1StatusBar1 = New C1.Win.C1Ribbon.C1StatusBar()
        Me.rib_status = New C1.Win.C1Ribbon.RibbonLabel()
        Me.RibbonSeparator1 = New C1.Win.C1Ribbon.RibbonSeparator()
        Me.lblStatus = New C1.Win.C1Ribbon.RibbonLabel()
        Me.C1CommandHolder1 = New C1.Win.C1Command.C1CommandHolder()
        Me.C1Command1 = New C1.Win.C1Command.C1Command()
        Me.C1Command2 = New C1.Win.C1Command.C1Command()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me._Book = New C1.C1Excel.C1XLBook()
        Me.tabCont = New C1.Win.C1Command.C1DockingTab()
        Me.tabDashboardEnvios = New C1.Win.C1Command.C1DockingTabPage()
        Me.TabControlAdv1 = New Syncfusion.Windows.Forms.Tools.TabControlAdv()
        Me.enviadosHoy = New Syncfusion.Windows.Forms.Tools.TabPageAdv()
        Me.SfDataGrid1 = New Syncfusion.WinForms.DataGrid.SfDataGrid()
        Me.MenuCargados = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuEliminarCarga = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReenviarCola = New System.Windows.Forms.ToolStripMenuItem()
        Me.DsmensajesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_mensajes = New SMSengine_cliente.ds_mensajes()
        Me.enviadosTodos = New Syncfusion.Windows.Forms.Tools.TabPageAdv()
        Me.gridCargados = New Syncfusion.WinForms.DataGrid.SfDataGrid()
        Me.TabPageAdv1 = New Syncfusion.Windows.Forms.Tools.TabPageAdv()
        Me.SfDataGrid3 = New Syncfusion.WinForms.DataGrid.SfDataGrid()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtContarTodosMisSmsHoy = New Syncfusion.WinForms.Controls.SfButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.contarMisSinEnviar = New Syncfusion.WinForms.Controls.SfButton()
        Me.contarMisEnviadosHoy = New Syncfusion.WinForms.Controls.SfButton()
        Me.tabImpExcel = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DockingTab2 = New C1.Win.C1Command.C1DockingTab()
        Me.tab_plantilladelmensaje = New C1.Win.C1Command.C1DockingTabPage()
        Me.pnl_notificError = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblErrores = New System.Windows.Forms.Label()
        Me.lblIgnorados = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.lblCargados = New System.Windows.Forms.LinkLabel()
        Me.link_vermensajes = New System.Windows.Forms.LinkLabel()
        Me.grpTextoMensaje = New System.Windows.Forms.GroupBox()
        Me.txtTextoMensaje = New C1.Win.C1Input.C1TextBox()
        Me.lbl_caracteresRestantes = New System.Windows.Forms.Label()
        Me.guardarPlantilla = New System.Windows.Forms.LinkLabel()
        Me.chkUsarPlantilla = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.link_verdatos = New System.Windows.Forms.LinkLabel()
        Me.grp_plantilla = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.listPlantillas = New Syncfusion.Windows.Forms.Tools.MultiColumnComboBox()
        Me.misPlantillasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTextoEjemplo = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.link_copiarejemplo = New System.Windows.Forms.LinkLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.num_columnamensajes = New System.Windows.Forms.NumericUpDown()
        Me.chkUsarColumna = New System.Windows.Forms.CheckBox()
        Me.chkVerificarDatos = New System.Windows.Forms.CheckBox()
        Me.chk_enviarahora = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.num_columnaFechas = New System.Windows.Forms.NumericUpDown()
        Me.num_columnaTelefonos = New System.Windows.Forms.NumericUpDown()
        Me.lblColumnaFechas = New System.Windows.Forms.Label()
        Me.grid_previewMensajes = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.grid_previewExcel = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tab_datosdelarchivo = New C1.Win.C1Command.C1DockingTabPage()
        Me._tab = New System.Windows.Forms.TabControl()
        Me.tabPage1 = New System.Windows.Forms.TabPage()
        Me._flex_excel = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.tab_mensajesparaenviar = New C1.Win.C1Command.C1DockingTabPage()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.grid_errores = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.grid_mensajesparaenviar = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.lblCargados2 = New System.Windows.Forms.LinkLabel()
        Me.lblIgnorados2 = New System.Windows.Forms.Label()
        Me.lblErrores2 = New System.Windows.Forms.Label()
        Me.tabImpServidor = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1DockingTab3 = New C1.Win.C1Command.C1DockingTab()
        Me.conftexto = New C1.Win.C1Command.C1DockingTabPage()
        Me.datoslista = New C1.Win.C1Command.C1DockingTabPage()
        Me.mensajesenviar = New C1.Win.C1Command.C1DockingTabPage()
        Me.tabPlantillas = New C1.Win.C1Command.C1DockingTabPage()
        Me.gridPlantillas = New Syncfusion.WinForms.DataGrid.SfDataGrid()
        Me.PlantillasBindingSourceConfig = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ds_configuracion = New SMSengine_cliente.ds_configuracion()
        Me.IdTextBox = New System.Windows.Forms.TextBox()
        Me.TextoTextBox = New System.Windows.Forms.TextBox()
        Me.FechaDateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TipoTextBox = New System.Windows.Forms.TextBox()
        Me.IdusuarioTextBox = New System.Windows.Forms.TextBox()
        Me.PlantillasBindingNavigatorConfig = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnGuardarPlantillas = New System.Windows.Forms.ToolStripButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblcaracteresGestPlantillas = New System.Windows.Forms.Label()
        Me.tabListas = New C1.Win.C1Command.C1DockingTabPage()
        Me.C1SplitContainer1 = New C1.Win.C1SplitContainer.C1SplitContainer()
        Me.C1SplitterPanel1 = New C1.Win.C1SplitContainer.C1SplitterPanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.C1FlexGrid4 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.ListasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.NavigatorListas = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnNuevaLista = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem1 = New System.Windows.Forms.ToolStripLabel()
        Me.btnEliminarLista = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem1 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnGuardarListas = New System.Windows.Forms.ToolStripButton()
        Me.TipoTextBox1 = New System.Windows.Forms.TextBox()
        Me.IdusuarioTextBox1 = New System.Windows.Forms.TextBox()
        Me.txtIdLista = New System.Windows.Forms.TextBox()
        Me.NombreTextBox = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblUltimaCarga = New System.Windows.Forms.Label()
        Me.lblContNumeros = New System.Windows.Forms.Label()
        Me.C1SplitterPanel2 = New C1.Win.C1SplitContainer.C1SplitterPanel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.btnVaciarLista = New System.Windows.Forms.Button()
        Me.btnEliminarDuplicados = New System.Windows.Forms.Button()
        Me.NavigatorListasNumeros = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.btnNuevoListasNumeros1 = New System.Windows.Forms.ToolStripButton()
        Me.ListanumerosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingNavigatorCountItem3 = New System.Windows.Forms.ToolStripLabel()
        Me.btnEliminarListasNumeros1 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem3 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem3 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem3 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem3 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem3 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnGuardarListasNumeros1 = New System.Windows.Forms.ToolStripButton()
        Me.C1FlexGrid5 = New C1.Win.C1FlexGrid.C1FlexGrid()
        Me.IdTextBox2 = New System.Windows.Forms.TextBox()
        Me.IdlistaTextBox = New System.Windows.Forms.TextBox()
        Me.TelefonoTextBox = New System.Windows.Forms.TextBox()
        Me.tabMensajesEnviados = New C1.Win.C1Command.C1DockingTabPage()
        Me.gridEnviando = New Syncfusion.WinForms.DataGrid.SfDataGrid()
        Me.MenuEnviando = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ReenviarMensajeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.EliminarMensajeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CancelarMensajeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Messages2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabMensajesEntrantes = New C1.Win.C1Command.C1DockingTabPage()
        Me.gridMessagesIn = New Syncfusion.WinForms.DataGrid.SfDataGrid()
        Me.MessagesInBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabCargas = New C1.Win.C1Command.C1DockingTabPage()
        Me.SfDataGrid2 = New Syncfusion.WinForms.DataGrid.SfDataGrid()
        Me.LogCargadeDatosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.C1SuperTooltip1 = New C1.Win.C1SuperTooltip.C1SuperTooltip(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.miniToolStrip = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem2 = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem2 = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem2 = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnNuevoListasNumeros = New System.Windows.Forms.ToolStripButton()
        Me.btnEliminarListasNumeros = New System.Windows.Forms.ToolStripButton()
        Me.btnGuardarListasnumeros = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigator3 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.dsPlantillasTableAdapterManager = New SMSengine_cliente.ds_plantillasTableAdapters.TableAdapterManager()
        Me.Lista_numerosTableAdapter1 = New SMSengine_cliente.ds_plantillasTableAdapters.lista_numerosTableAdapter()
        Me.ListasTableAdapter1 = New SMSengine_cliente.ds_plantillasTableAdapters.listasTableAdapter()
        Me.MisPlantillasTableAdapter = New SMSengine_cliente.ds_plantillasTableAdapters.misPlantillasTableAdapter()
        Me.EnviosProgramadosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessagesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MessagesTableAdapter = New SMSengine_cliente.ds_mensajesTableAdapters.messagesTableAdapter()
        Me.Messages2TableAdapter = New SMSengine_cliente.ds_mensajesTableAdapters.messages2TableAdapter()
        Me.MessagesInTableAdapter = New SMSengine_cliente.ds_mensajesTableAdapters.messagesInTableAdapter()
        Me.EnviosProgramadosTableAdapter = New SMSengine_cliente.ds_mensajesTableAdapters.EnviosProgramadosTableAdapter()
        Me.LogCargadeDatosTableAdapter = New SMSengine_cliente.ds_mensajesTableAdapters.logCargadeDatosTableAdapter()
        Me.timerIndicadores = New System.Windows.Forms.Timer(Me.components)
        Me.EstadoEnviosHoyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EstadoEnviosHoyTableAdapter = New SMSengine_cliente.ds_mensajesTableAdapters.estadoEnviosHoyTableAdapter()
        Me.EstadoTodosEnviosBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.EstadoTodosEnviosTableAdapter = New SMSengine_cliente.ds_mensajesTableAdapters.estadoTodosEnviosTableAdapter()
        Me.dsMensajesTableAdapterManager = New SMSengine_cliente.ds_mensajesTableAdapters.TableAdapterManager()
        Me.PlantillasTableAdapterConfig = New SMSengine_cliente.ds_configuracionTableAdapters.plantillasTableAdapter()
        Me.dsConfiguracionTableAdapterManager = New SMSengine_cliente.ds_configuracionTableAdapters.TableAdapterManager()
        Me.PlantillasBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PlantillasTableAdapter = New SMSengine_cliente.ds_plantillasTableAdapters.plantillasTableAdapter()
        Me.VEnviosxHoraBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.VEnviosxHoraTableAdapter = New SMSengine_cliente.ds_mensajesTableAdapters.vEnviosxHoraTableAdapter()
        CType(Me.ds_plantillas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1StatusBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabCont, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCont.SuspendLayout()
        Me.tabDashboardEnvios.SuspendLayout()
        CType(Me.TabControlAdv1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlAdv1.SuspendLayout()
        Me.enviadosHoy.SuspendLayout()
        CType(Me.SfDataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuCargados.SuspendLayout()
        CType(Me.DsmensajesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_mensajes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.enviadosTodos.SuspendLayout()
        CType(Me.gridCargados, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAdv1.SuspendLayout()
        CType(Me.SfDataGrid3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.tabImpExcel.SuspendLayout()
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab2.SuspendLayout()
        Me.tab_plantilladelmensaje.SuspendLayout()
        Me.pnl_notificError.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.grpTextoMensaje.SuspendLayout()
        CType(Me.txtTextoMensaje, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_plantilla.SuspendLayout()
        CType(Me.listPlantillas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.misPlantillasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.num_columnamensajes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_columnaFechas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.num_columnaTelefonos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grid_previewMensajes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grid_previewExcel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_datosdelarchivo.SuspendLayout()
        Me._tab.SuspendLayout()
        Me.tabPage1.SuspendLayout()
        CType(Me._flex_excel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tab_mensajesparaenviar.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        CType(Me.grid_errores, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grid_mensajesparaenviar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabImpServidor.SuspendLayout()
        CType(Me.C1DockingTab3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1DockingTab3.SuspendLayout()
        Me.tabPlantillas.SuspendLayout()
        CType(Me.gridPlantillas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlantillasBindingSourceConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ds_configuracion, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlantillasBindingNavigatorConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PlantillasBindingNavigatorConfig.SuspendLayout()
        Me.tabListas.SuspendLayout()
        CType(Me.C1SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.C1SplitContainer1.SuspendLayout()
        Me.C1SplitterPanel1.SuspendLayout()
        CType(Me.C1FlexGrid4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ListasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavigatorListas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigatorListas.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.C1SplitterPanel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.NavigatorListasNumeros, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NavigatorListasNumeros.SuspendLayout()
        CType(Me.ListanumerosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.C1FlexGrid5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMensajesEnviados.SuspendLayout()
        CType(Me.gridEnviando, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuEnviando.SuspendLayout()
        CType(Me.Messages2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMensajesEntrantes.SuspendLayout()
        CType(Me.gridMessagesIn, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessagesInBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCargas.SuspendLayout()
        CType(Me.SfDataGrid2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogCargadeDatosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.miniToolStrip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator3.SuspendLayout()
        CType(Me.EnviosProgramadosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoEnviosHoyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EstadoTodosEnviosBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PlantillasBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VEnviosxHoraBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()

    End Sub

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Dim GridTextColumn1 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridNumericColumn1 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridTextColumn2 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridNumericColumn2 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn3 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn4 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn5 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn6 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn7 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn8 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn9 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn10 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn11 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridTextColumn3 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridNumericColumn12 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridTextColumn4 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridTextColumn5 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridNumericColumn13 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn14 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn15 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn16 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn17 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn18 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn19 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn20 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn21 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn22 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridDateTimeColumn1 As Syncfusion.WinForms.DataGrid.GridDateTimeColumn = New Syncfusion.WinForms.DataGrid.GridDateTimeColumn()
        Dim GridNumericColumn23 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridNumericColumn24 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim MetroColorTable1 As Syncfusion.Windows.Forms.MetroColorTable = New Syncfusion.Windows.Forms.MetroColorTable()
        Dim GridNumericColumn25 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridTextColumn6 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridDateTimeColumn2 As Syncfusion.WinForms.DataGrid.GridDateTimeColumn = New Syncfusion.WinForms.DataGrid.GridDateTimeColumn()
        Dim GridNumericColumn26 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridTextColumn7 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim IdLabel1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim NombreLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim TipoLabel1 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim TelefonoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim IdLabel2 As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim IdLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim TextoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim FechaLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim TipoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim IdusuarioLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        '
        'IdLabel1
        '
        IdLabel1.AutoSize = True
        IdLabel1.Location = New System.Drawing.Point(10, 31)
        IdLabel1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        IdLabel1.Name = "IdLabel1"
        IdLabel1.Size = New System.Drawing.Size(18, 13)
        IdLabel1.TabIndex = 0
        IdLabel1.Text = "id:"
        '
        'NombreLabel
        '
        NombreLabel.AutoSize = True
        NombreLabel.Location = New System.Drawing.Point(4, 54)
        NombreLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        NombreLabel.Name = "NombreLabel"
        NombreLabel.Size = New System.Drawing.Size(63, 13)
        NombreLabel.TabIndex = 2
        NombreLabel.Text = "Descripción"
        '
        'TipoLabel1
        '
        TipoLabel1.AutoSize = True
        TipoLabel1.Location = New System.Drawing.Point(5, 76)
        TipoLabel1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TipoLabel1.Name = "TipoLabel1"
        TipoLabel1.Size = New System.Drawing.Size(27, 13)
        TipoLabel1.TabIndex = 8
        TipoLabel1.Text = "tipo:"
        '
        'TelefonoLabel
        '
        TelefonoLabel.AutoSize = True
        TelefonoLabel.Location = New System.Drawing.Point(16, 51)
        TelefonoLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TelefonoLabel.Name = "TelefonoLabel"
        TelefonoLabel.Size = New System.Drawing.Size(49, 13)
        TelefonoLabel.TabIndex = 4
        TelefonoLabel.Text = "Teléfono"
        '
        'IdLabel2
        '
        IdLabel2.AutoSize = True
        IdLabel2.Location = New System.Drawing.Point(16, 31)
        IdLabel2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        IdLabel2.Name = "IdLabel2"
        IdLabel2.Size = New System.Drawing.Size(18, 13)
        IdLabel2.TabIndex = 0
        IdLabel2.Text = "id:"
        '
        'IdLabel
        '
        IdLabel.AutoSize = True
        IdLabel.Location = New System.Drawing.Point(514, 25)
        IdLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        IdLabel.Name = "IdLabel"
        IdLabel.Size = New System.Drawing.Size(18, 13)
        IdLabel.TabIndex = 49
        IdLabel.Text = "id:"
        '
        'TextoLabel
        '
        TextoLabel.AutoSize = True
        TextoLabel.Location = New System.Drawing.Point(16, 35)
        TextoLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TextoLabel.Name = "TextoLabel"
        TextoLabel.Size = New System.Drawing.Size(37, 13)
        TextoLabel.TabIndex = 51
        TextoLabel.Text = "Texto:"
        '
        'FechaLabel
        '
        FechaLabel.AutoSize = True
        FechaLabel.Location = New System.Drawing.Point(591, 30)
        FechaLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        FechaLabel.Name = "FechaLabel"
        FechaLabel.Size = New System.Drawing.Size(37, 13)
        FechaLabel.TabIndex = 53
        FechaLabel.Text = "fecha:"
        FechaLabel.Visible = False
        '
        'TipoLabel
        '
        TipoLabel.AutoSize = True
        TipoLabel.Location = New System.Drawing.Point(591, 50)
        TipoLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        TipoLabel.Name = "TipoLabel"
        TipoLabel.Size = New System.Drawing.Size(27, 13)
        TipoLabel.TabIndex = 55
        TipoLabel.Text = "tipo:"
        TipoLabel.Visible = False
        '
        'IdusuarioLabel
        '
        IdusuarioLabel.AutoSize = True
        IdusuarioLabel.Location = New System.Drawing.Point(591, 72)
        IdusuarioLabel.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        IdusuarioLabel.Name = "IdusuarioLabel"
        IdusuarioLabel.Size = New System.Drawing.Size(52, 13)
        IdusuarioLabel.TabIndex = 57
        IdusuarioLabel.Text = "idusuario:"
        IdusuarioLabel.Visible = False
        '
        'ds_plantillas
        '
        Me.ds_plantillas.DataSetName = "ds_plantillas"
        Me.ds_plantillas.EnforceConstraints = False
        Me.ds_plantillas.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tabMenu
        '
        Me.tabMenu.ApplicationMenuHolder = Me.RibbonApplicationMenu1
        Me.tabMenu.ConfigToolBarHolder = Me.RibbonConfigToolBar1
        Me.tabMenu.ContextualTabGroups.Add(Me.CrearMensajeTabGroup)
        Me.tabMenu.ContextualTabGroups.Add(Me.ListasTabGroup)
        Me.tabMenu.ContextualTabGroups.Add(Me.SeguimientoTabGroup)
        Me.tabMenu.ContextualTabGroups.Add(Me.ConfiguracionTabGroup)
        Me.tabMenu.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabMenu.Location = New System.Drawing.Point(0, 0)
        Me.tabMenu.Name = "tabMenu"
        Me.tabMenu.QatHolder = Me.RibbonQat1
        Me.tabMenu.Size = New System.Drawing.Size(1366, 153)
        Me.tabMenu.ToolTipSettings.IsBalloon = True
        Me.tabMenu.VisualStyle = C1.Win.C1Ribbon.VisualStyle.Windows7
        '
        'RibbonApplicationMenu1
        '
        Me.RibbonApplicationMenu1.LargeImage = My.Resources.Resources.iphone
        Me.RibbonApplicationMenu1.Name = "RibbonApplicationMenu1"
        '
        'RibbonConfigToolBar1
        '
        Me.RibbonConfigToolBar1.Name = "RibbonConfigToolBar1"
        '
        'CrearMensajeTabGroup
        '
        Me.CrearMensajeTabGroup.Color = C1.Win.C1Ribbon.ContextualTabColor.Red
        Me.CrearMensajeTabGroup.Name = "CrearMensajeTabGroup"
        Me.CrearMensajeTabGroup.Tabs.Add(Me.tabMenuImpExcel)
        Me.CrearMensajeTabGroup.Tabs.Add(Me.tabMenuImpServidor)
        Me.CrearMensajeTabGroup.Tabs.Add(Me.TabMenuPlantillas)
        Me.CrearMensajeTabGroup.Text = "Crear Mensajes"
        '
        'tabMenuImpExcel
        '
        Me.tabMenuImpExcel.Groups.Add(Me.RibbonGroup71)
        Me.tabMenuImpExcel.Groups.Add(Me.RibbonGroup21)
        Me.tabMenuImpExcel.Groups.Add(Me.RibbonGroup63)
        Me.tabMenuImpExcel.Groups.Add(Me.RibbonGroup32)
        Me.tabMenuImpExcel.Groups.Add(Me.RibbonGroup8)
        Me.tabMenuImpExcel.Image = My.Resources.Resources.page_white_excel
        Me.tabMenuImpExcel.Name = "tabMenuImpExcel"
        Me.tabMenuImpExcel.Text = "Desde  Excel"
        '
        'RibbonGroup71
        '
        Me.RibbonGroup71.Items.Add(Me.RibbonLabel11)
        Me.RibbonGroup71.Items.Add(Me.RibbonLabel21)
        Me.RibbonGroup71.Items.Add(Me.RibbonLabel31)
        Me.RibbonGroup71.Name = "RibbonGroup71"
        Me.RibbonGroup71.Text = "Pasos"
        '
        'RibbonLabel11
        '
        Me.RibbonLabel11.Name = "RibbonLabel11"
        Me.RibbonLabel11.SmallImage = My.Resources.Resources.page_white_excel
        Me.RibbonLabel11.Text = "Paso 1: Cargar archivo Excel "
        '
        'RibbonLabel21
        '
        Me.RibbonLabel21.Name = "RibbonLabel21"
        Me.RibbonLabel21.SmallImage = CType(resources.GetObject("RibbonLabel21.SmallImage"), System.Drawing.Image)
        Me.RibbonLabel21.Text = "Paso 2: Configurar y Generar mensajes"
        '
        'RibbonLabel31
        '
        Me.RibbonLabel31.Name = "RibbonLabel31"
        Me.RibbonLabel31.SmallImage = CType(resources.GetObject("RibbonLabel31.SmallImage"), System.Drawing.Image)
        Me.RibbonLabel31.Text = "Paso 3: Enviar mensajes"
        '
        'RibbonGroup21
        '
        Me.RibbonGroup21.Items.Add(Me.btnSeleccionaArchivo)
        Me.RibbonGroup21.Items.Add(Me.txt_archivo_excel)
        Me.RibbonGroup21.Items.Add(Me.num_ignorarfilas)
        Me.RibbonGroup21.Name = "RibbonGroup21"
        Me.RibbonGroup21.Text = "Paso 1: Cargar Archivo"
        '
        'btnSeleccionaArchivo
        '
        Me.btnSeleccionaArchivo.LargeImage = My.Resources.Resources.add_page
        Me.btnSeleccionaArchivo.Name = "btnSeleccionaArchivo"
        Me.btnSeleccionaArchivo.Text = "Seleccionar Archivo"
        Me.btnSeleccionaArchivo.ToolTip = "Elija un archivo Excel (.xls)  automaticamente se cargara en la vista previa"
        '
        'txt_archivo_excel
        '
        Me.txt_archivo_excel.Label = "Archivo"
        Me.txt_archivo_excel.Name = "txt_archivo_excel"
        Me.txt_archivo_excel.SmallImage = CType(resources.GetObject("txt_archivo_excel.SmallImage"), System.Drawing.Image)
        Me.txt_archivo_excel.TextAreaWidth = 150
        Me.txt_archivo_excel.ToolTip = "El ultimo archivo que cargó"
        '
        'num_ignorarfilas
        '
        Me.num_ignorarfilas.Label = "Ignorar filas"
        Me.num_ignorarfilas.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_ignorarfilas.Name = "num_ignorarfilas"
        Me.num_ignorarfilas.SmallImage = CType(resources.GetObject("num_ignorarfilas.SmallImage"), System.Drawing.Image)
        Me.num_ignorarfilas.ToolTip = "Excluir las primeras filas al procesar"
        Me.num_ignorarfilas.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'RibbonGroup63
        '
        Me.RibbonGroup63.Items.Add(Me.btnGenerarMensajes)
        Me.RibbonGroup63.Items.Add(Me.date_cambiarfecha)
        Me.RibbonGroup63.Items.Add(Me.btn_cambiarfecha)
        Me.RibbonGroup63.Name = "RibbonGroup63"
        Me.RibbonGroup63.Text = "Paso 2: Generar mensajes/plantilla"
        '
        'btnGenerarMensajes
        '
        Me.btnGenerarMensajes.Enabled = False
        Me.btnGenerarMensajes.LargeImage = CType(resources.GetObject("btnGenerarMensajes.LargeImage"), System.Drawing.Image)
        Me.btnGenerarMensajes.Name = "btnGenerarMensajes"
        Me.btnGenerarMensajes.SmallImage = CType(resources.GetObject("btnGenerarMensajes.SmallImage"), System.Drawing.Image)
        Me.btnGenerarMensajes.Text = "Generar Mensajes"
        '
        'date_cambiarfecha
        '
        Me.date_cambiarfecha.Label = "Fecha"
        Me.date_cambiarfecha.Name = "date_cambiarfecha"
        Me.date_cambiarfecha.SmallImage = CType(resources.GetObject("date_cambiarfecha.SmallImage"), System.Drawing.Image)
        Me.date_cambiarfecha.TextAreaWidth = 80
        Me.date_cambiarfecha.ToolTip = "Para enviar en fecha fija"
        '
        'btn_cambiarfecha
        '
        Me.btn_cambiarfecha.Name = "btn_cambiarfecha"
        Me.btn_cambiarfecha.SmallImage = CType(resources.GetObject("btn_cambiarfecha.SmallImage"), System.Drawing.Image)
        Me.btn_cambiarfecha.Text = "Cambiar fecha a todos los mensajes"
        Me.btn_cambiarfecha.ToolTip = "Para programar el envío a una sola fecha<br>"
        '
        'RibbonGroup32
        '
        Me.RibbonGroup32.Items.Add(Me.btnVistaPrevia)
        Me.RibbonGroup32.Items.Add(Me.btnEnviar)
        Me.RibbonGroup32.Name = "RibbonGroup32"
        Me.RibbonGroup32.Text = "Paso 3: Enviar mensajes"
        '
        'btnVistaPrevia
        '
        Me.btnVistaPrevia.Enabled = False
        Me.btnVistaPrevia.LargeImage = CType(resources.GetObject("btnVistaPrevia.LargeImage"), System.Drawing.Image)
        Me.btnVistaPrevia.Name = "btnVistaPrevia"
        Me.btnVistaPrevia.SmallImage = CType(resources.GetObject("btnVistaPrevia.SmallImage"), System.Drawing.Image)
        Me.btnVistaPrevia.Text = "Vista Previa"
        '
        'btnEnviar
        '
        Me.btnEnviar.Enabled = False
        Me.btnEnviar.LargeImage = My.Resources.Resources.yellow_mail_send
        Me.btnEnviar.Name = "btnEnviar"
        Me.btnEnviar.SmallImage = CType(resources.GetObject("btnEnviar.SmallImage"), System.Drawing.Image)
        Me.btnEnviar.Text = "Enviar mensajes"
        Me.btnEnviar.ToolTip = "Registrar los mensajes cargados en Vista Previa para agendar el envío"
        '
        'RibbonGroup8
        '
        Me.RibbonGroup8.Items.Add(Me.abrirEjemplo_btn)
        Me.RibbonGroup8.Name = "RibbonGroup8"
        Me.RibbonGroup8.Text = "Ejemplo de archivo"
        '
        'abrirEjemplo_btn
        '
        Me.abrirEjemplo_btn.LargeImage = CType(resources.GetObject("abrirEjemplo_btn.LargeImage"), System.Drawing.Image)
        Me.abrirEjemplo_btn.Name = "abrirEjemplo_btn"
        Me.abrirEjemplo_btn.SmallImage = CType(resources.GetObject("abrirEjemplo_btn.SmallImage"), System.Drawing.Image)
        Me.abrirEjemplo_btn.Text = "Abrir ejemplo"
        '
        'tabMenuImpServidor
        '
        Me.tabMenuImpServidor.Groups.Add(Me.RibbonGroup6)
        Me.tabMenuImpServidor.Groups.Add(Me.RibbonGroup51)
        Me.tabMenuImpServidor.Groups.Add(Me.RibbonGroup611)
        Me.tabMenuImpServidor.Groups.Add(Me.RibbonGroup311)
        Me.tabMenuImpServidor.Image = CType(resources.GetObject("tabMenuImpServidor.Image"), System.Drawing.Image)
        Me.tabMenuImpServidor.Name = "tabMenuImpServidor"
        Me.tabMenuImpServidor.Text = "Desde listas del Servidor"
        '
        'RibbonGroup6
        '
        Me.RibbonGroup6.Name = "RibbonGroup6"
        Me.RibbonGroup6.Text = "Pasos"
        '
        'RibbonGroup51
        '
        Me.RibbonGroup51.Items.Add(Me.RibbonLabel51)
        Me.RibbonGroup51.Items.Add(Me.RibbonComboBox11)
        Me.RibbonGroup51.Name = "RibbonGroup51"
        Me.RibbonGroup51.Text = "Lista de clientes"
        '
        'RibbonLabel51
        '
        Me.RibbonLabel51.Name = "RibbonLabel51"
        Me.RibbonLabel51.SmallImage = CType(resources.GetObject("RibbonLabel51.SmallImage"), System.Drawing.Image)
        Me.RibbonLabel51.Text = "Elija una lista de clientes"
        '
        'RibbonComboBox11
        '
        Me.RibbonComboBox11.Name = "RibbonComboBox11"
        Me.RibbonComboBox11.TextAreaWidth = 200
        '
        'RibbonGroup611
        '
        Me.RibbonGroup611.Items.Add(Me.RibbonLabel41)
        Me.RibbonGroup611.Items.Add(Me.date_cambiarfecha11)
        Me.RibbonGroup611.Name = "RibbonGroup611"
        Me.RibbonGroup611.Text = "Fecha envio"
        '
        'RibbonLabel41
        '
        Me.RibbonLabel41.Name = "RibbonLabel41"
        Me.RibbonLabel41.SmallImage = CType(resources.GetObject("RibbonLabel41.SmallImage"), System.Drawing.Image)
        Me.RibbonLabel41.Text = "Enviar el"
        '
        'date_cambiarfecha11
        '
        Me.date_cambiarfecha11.Name = "date_cambiarfecha11"
        Me.date_cambiarfecha11.TextAreaWidth = 80
        Me.date_cambiarfecha11.ToolTip = "Para enviar en fecha fija"
        '
        'RibbonGroup311
        '
        Me.RibbonGroup311.Items.Add(Me.btn_enviar11)
        Me.RibbonGroup311.Name = "RibbonGroup311"
        Me.RibbonGroup311.Text = "Cargar Mensajes"
        '
        'btn_enviar11
        '
        Me.btn_enviar11.Enabled = False
        Me.btn_enviar11.LargeImage = CType(resources.GetObject("btn_enviar11.LargeImage"), System.Drawing.Image)
        Me.btn_enviar11.Name = "btn_enviar11"
        Me.btn_enviar11.SmallImage = CType(resources.GetObject("btn_enviar11.SmallImage"), System.Drawing.Image)
        Me.btn_enviar11.Text = "Procesar carga"
        Me.btn_enviar11.ToolTip = "Para ejecutar el envio de mensajes debe ejecutar la prueba sin errores"
        '
        'TabMenuPlantillas
        '
        Me.TabMenuPlantillas.Groups.Add(Me.RibbonGroup3)
        Me.TabMenuPlantillas.Groups.Add(Me.RibbonGroup5)
        Me.TabMenuPlantillas.Image = CType(resources.GetObject("TabMenuPlantillas.Image"), System.Drawing.Image)
        Me.TabMenuPlantillas.Name = "TabMenuPlantillas"
        Me.TabMenuPlantillas.Text = "Plantillas"
        '
        'RibbonGroup3
        '
        Me.RibbonGroup3.Items.Add(Me.RibbonLabel1)
        Me.RibbonGroup3.Items.Add(Me.txtBuscarPlantilla)
        Me.RibbonGroup3.Items.Add(Me.btnBuscarPlantillas)
        Me.RibbonGroup3.Name = "RibbonGroup3"
        Me.RibbonGroup3.Text = "Buscar"
        '
        'RibbonLabel1
        '
        Me.RibbonLabel1.Name = "RibbonLabel1"
        Me.RibbonLabel1.SmallImage = CType(resources.GetObject("RibbonLabel1.SmallImage"), System.Drawing.Image)
        Me.RibbonLabel1.Text = "Buscar un texto en la lista de plantillas"
        '
        'txtBuscarPlantilla
        '
        Me.txtBuscarPlantilla.Label = "Buscar"
        Me.txtBuscarPlantilla.Name = "txtBuscarPlantilla"
        Me.txtBuscarPlantilla.TextAreaWidth = 150
        '
        'btnBuscarPlantillas
        '
        Me.btnBuscarPlantillas.LargeImage = CType(resources.GetObject("btnBuscarPlantillas.LargeImage"), System.Drawing.Image)
        Me.btnBuscarPlantillas.Name = "btnBuscarPlantillas"
        Me.btnBuscarPlantillas.SmallImage = CType(resources.GetObject("btnBuscarPlantillas.SmallImage"), System.Drawing.Image)
        Me.btnBuscarPlantillas.Text = "Buscar"
        '
        'RibbonGroup5
        '
        Me.RibbonGroup5.Items.Add(Me.btnMostrarTodasPlantillas)
        Me.RibbonGroup5.Name = "RibbonGroup5"
        Me.RibbonGroup5.Text = "Restablecer"
        '
        'btnMostrarTodasPlantillas
        '
        Me.btnMostrarTodasPlantillas.LargeImage = CType(resources.GetObject("btnMostrarTodasPlantillas.LargeImage"), System.Drawing.Image)
        Me.btnMostrarTodasPlantillas.Name = "btnMostrarTodasPlantillas"
        Me.btnMostrarTodasPlantillas.SmallImage = CType(resources.GetObject("btnMostrarTodasPlantillas.SmallImage"), System.Drawing.Image)
        Me.btnMostrarTodasPlantillas.Text = "Mostrar todos"
        '
        'ListasTabGroup
        '
        Me.ListasTabGroup.Name = "ListasTabGroup"
        Me.ListasTabGroup.Tabs.Add(Me.tabMenuListas)
        Me.ListasTabGroup.Text = "Listas"
        Me.ListasTabGroup.Visible = False
        '
        'tabMenuListas
        '
        Me.tabMenuListas.Groups.Add(Me.RibbonGroup2)
        Me.tabMenuListas.Groups.Add(Me.RibbonGroup7)
        Me.tabMenuListas.Groups.Add(Me.RibbonGroup111)
        Me.tabMenuListas.Groups.Add(Me.RibbonGroup9)
        Me.tabMenuListas.Groups.Add(Me.RibbonGroup1)
        Me.tabMenuListas.Image = CType(resources.GetObject("tabMenuListas.Image"), System.Drawing.Image)
        Me.tabMenuListas.Name = "tabMenuListas"
        Me.tabMenuListas.Text = "Manejar Listas"
        '
        'RibbonGroup2
        '
        Me.RibbonGroup2.Items.Add(Me.RibbonLabel2)
        Me.RibbonGroup2.Items.Add(Me.RibbonLabel3)
        Me.RibbonGroup2.Items.Add(Me.RibbonLabel4)
        Me.RibbonGroup2.Name = "RibbonGroup2"
        Me.RibbonGroup2.Text = "Pasos"
        '
        'RibbonLabel2
        '
        Me.RibbonLabel2.Name = "RibbonLabel2"
        Me.RibbonLabel2.SmallImage = My.Resources.Resources.page_white_excel
        Me.RibbonLabel2.Text = " 1 Elija archivo con los numeros de teléfono"
        '
        'RibbonLabel3
        '
        Me.RibbonLabel3.Name = "RibbonLabel3"
        Me.RibbonLabel3.SmallImage = CType(resources.GetObject("RibbonLabel3.SmallImage"), System.Drawing.Image)
        Me.RibbonLabel3.Text = "2 Elija la lista en la que cargará los números"
        '
        'RibbonLabel4
        '
        Me.RibbonLabel4.Name = "RibbonLabel4"
        Me.RibbonLabel4.SmallImage = My.Resources.Resources.database_accept
        Me.RibbonLabel4.Text = "3 Haga clic en cargar números"
        '
        'RibbonGroup7
        '
        Me.RibbonGroup7.Items.Add(Me.bt_cargar_lista)
        Me.RibbonGroup7.Items.Add(Me.txt_archivo_excel1)
        Me.RibbonGroup7.Items.Add(Me.num_ignorarfilas1)
        Me.RibbonGroup7.Name = "RibbonGroup7"
        Me.RibbonGroup7.Text = "Paso 1... Elejir archivo"
        '
        'bt_cargar_lista
        '
        Me.bt_cargar_lista.LargeImage = CType(resources.GetObject("bt_cargar_lista.LargeImage"), System.Drawing.Image)
        Me.bt_cargar_lista.Name = "bt_cargar_lista"
        Me.bt_cargar_lista.Text = "Cargar archivo con numeros"
        Me.bt_cargar_lista.ToolTip = "Elija un archivo Excel (.xls)  automaticamente se cargara en la vista previa"
        '
        'txt_archivo_excel1
        '
        Me.txt_archivo_excel1.Label = "Archivo"
        Me.txt_archivo_excel1.Name = "txt_archivo_excel1"
        Me.txt_archivo_excel1.SmallImage = CType(resources.GetObject("txt_archivo_excel1.SmallImage"), System.Drawing.Image)
        Me.txt_archivo_excel1.TextAreaWidth = 150
        Me.txt_archivo_excel1.ToolTip = "El ultimo archivo que cargó"
        '
        'num_ignorarfilas1
        '
        Me.num_ignorarfilas1.Label = "Ignorar filas"
        Me.num_ignorarfilas1.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.num_ignorarfilas1.Name = "num_ignorarfilas1"
        Me.num_ignorarfilas1.SmallImage = CType(resources.GetObject("num_ignorarfilas1.SmallImage"), System.Drawing.Image)
        Me.num_ignorarfilas1.ToolTip = "Excluir las primeras filas al procesar"
        Me.num_ignorarfilas1.Value = New Decimal(New Integer() {0, 0, 0, 0})
        '
        'RibbonGroup111
        '
        Me.RibbonGroup111.Items.Add(Me.txtListaSeleccionada)
        Me.RibbonGroup111.Items.Add(Me.RibbonLabel5)
        Me.RibbonGroup111.Name = "RibbonGroup111"
        Me.RibbonGroup111.Text = "Paso 2.... Elejir Lista"
        '
        'txtListaSeleccionada
        '
        Me.txtListaSeleccionada.GapBeforeTextArea = 10
        Me.txtListaSeleccionada.Label = "Lista seleccionada"
        Me.txtListaSeleccionada.Name = "txtListaSeleccionada"
        Me.txtListaSeleccionada.SmallImage = CType(resources.GetObject("txtListaSeleccionada.SmallImage"), System.Drawing.Image)
        Me.txtListaSeleccionada.TextAreaWidth = 200
        '
        'RibbonLabel5
        '
        Me.RibbonLabel5.Name = "RibbonLabel5"
        Me.RibbonLabel5.Text = "Para seleccionar haga clic en un item de la tabla de listas"
        '
        'RibbonGroup9
        '
        Me.RibbonGroup9.Items.Add(Me.RibbonButton3)
        Me.RibbonGroup9.Name = "RibbonGroup9"
        Me.RibbonGroup9.Text = "Paso 3...  Cargar numeros"
        '
        'RibbonButton3
        '
        Me.RibbonButton3.LargeImage = My.Resources.Resources.database_accept
        Me.RibbonButton3.Name = "RibbonButton3"
        Me.RibbonButton3.SmallImage = CType(resources.GetObject("RibbonButton3.SmallImage"), System.Drawing.Image)
        Me.RibbonButton3.Text = "Cargar numeros"
        '
        'RibbonGroup1
        '
        Me.RibbonGroup1.Items.Add(Me.RibbonButton2)
        Me.RibbonGroup1.Name = "RibbonGroup1"
        Me.RibbonGroup1.Text = "Ejemplo de archivo"
        '
        'RibbonButton2
        '
        Me.RibbonButton2.LargeImage = CType(resources.GetObject("RibbonButton2.LargeImage"), System.Drawing.Image)
        Me.RibbonButton2.Name = "RibbonButton2"
        Me.RibbonButton2.SmallImage = CType(resources.GetObject("RibbonButton2.SmallImage"), System.Drawing.Image)
        Me.RibbonButton2.Text = "Mostrar Archivo Ejemplo"
        '
        'SeguimientoTabGroup
        '
        Me.SeguimientoTabGroup.Color = C1.Win.C1Ribbon.ContextualTabColor.Aqua
        Me.SeguimientoTabGroup.Name = "SeguimientoTabGroup"
        Me.SeguimientoTabGroup.Tabs.Add(Me.tabMenuEstadoEnvios)
        Me.SeguimientoTabGroup.Tabs.Add(Me.tabMenuEnviados)
        Me.SeguimientoTabGroup.Tabs.Add(Me.tabMenuRecibidos)
        Me.SeguimientoTabGroup.Tabs.Add(Me.tabMenuCargas)
        Me.SeguimientoTabGroup.Text = "Seguimiento Mensajes"
        '
        'tabMenuEstadoEnvios
        '
        Me.tabMenuEstadoEnvios.Groups.Add(Me.RibbonGroup12)
        Me.tabMenuEstadoEnvios.Image = CType(resources.GetObject("tabMenuEstadoEnvios.Image"), System.Drawing.Image)
        Me.tabMenuEstadoEnvios.Name = "tabMenuEstadoEnvios"
        Me.tabMenuEstadoEnvios.Text = "Estado de envios"
        '
        'RibbonGroup12
        '
        Me.RibbonGroup12.Items.Add(Me.btnActualizarDashboard)
        Me.RibbonGroup12.Name = "RibbonGroup12"
        Me.RibbonGroup12.Text = "Datos en pantalla"
        '
        'btnActualizarDashboard
        '
        Me.btnActualizarDashboard.LargeImage = My.Resources.Resources.refresh
        Me.btnActualizarDashboard.Name = "btnActualizarDashboard"
        Me.btnActualizarDashboard.SmallImage = CType(resources.GetObject("btnActualizarDashboard.SmallImage"), System.Drawing.Image)
        Me.btnActualizarDashboard.Text = "Actualizar datos"
        '
        'tabMenuEnviados
        '
        Me.tabMenuEnviados.Groups.Add(Me.RibbonGroup11)
        Me.tabMenuEnviados.Groups.Add(Me.RibbonGroup10)
        Me.tabMenuEnviados.Image = CType(resources.GetObject("tabMenuEnviados.Image"), System.Drawing.Image)
        Me.tabMenuEnviados.Name = "tabMenuEnviados"
        Me.tabMenuEnviados.Text = "Enviando"
        '
        'RibbonGroup11
        '
        Me.RibbonGroup11.Items.Add(Me.dateDesde)
        Me.RibbonGroup11.Items.Add(Me.dateHasta)
        Me.RibbonGroup11.Items.Add(Me.butActualizar)
        Me.RibbonGroup11.Name = "RibbonGroup11"
        Me.RibbonGroup11.Text = "Mostrar por rango de fechas"
        '
        'dateDesde
        '
        Me.dateDesde.Label = "Desde"
        Me.dateDesde.Name = "dateDesde"
        Me.dateDesde.TextAreaWidth = 80
        '
        'dateHasta
        '
        Me.dateHasta.Label = "Hasta "
        Me.dateHasta.Name = "dateHasta"
        Me.dateHasta.TextAreaWidth = 80
        '
        'butActualizar
        '
        Me.butActualizar.LargeImage = CType(resources.GetObject("butActualizar.LargeImage"), System.Drawing.Image)
        Me.butActualizar.Name = "butActualizar"
        Me.butActualizar.SmallImage = CType(resources.GetObject("butActualizar.SmallImage"), System.Drawing.Image)
        Me.butActualizar.Text = "Actualizar datos"
        '
        'RibbonGroup10
        '
        Me.RibbonGroup10.Items.Add(Me.RibbonLabel6)
        Me.RibbonGroup10.Items.Add(Me.enviandoIdMensaje)
        Me.RibbonGroup10.Items.Add(Me.EnviandoBtnCancelar)
        Me.RibbonGroup10.Name = "RibbonGroup10"
        Me.RibbonGroup10.Text = "Cancelar mensaje"
        '
        'RibbonLabel6
        '
        Me.RibbonLabel6.Name = "RibbonLabel6"
        Me.RibbonLabel6.Text = "Id Mensaje"
        '
        'enviandoIdMensaje
        '
        Me.enviandoIdMensaje.Label = "."
        Me.enviandoIdMensaje.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.enviandoIdMensaje.Name = "enviandoIdMensaje"
        '
        'EnviandoBtnCancelar
        '
        Me.EnviandoBtnCancelar.LargeImage = CType(resources.GetObject("EnviandoBtnCancelar.LargeImage"), System.Drawing.Image)
        Me.EnviandoBtnCancelar.Name = "EnviandoBtnCancelar"
        Me.EnviandoBtnCancelar.SmallImage = CType(resources.GetObject("EnviandoBtnCancelar.SmallImage"), System.Drawing.Image)
        Me.EnviandoBtnCancelar.Text = "Cancelar Mensaje"
        '
        'tabMenuRecibidos
        '
        Me.tabMenuRecibidos.Groups.Add(Me.RibbonGroup112)
        Me.tabMenuRecibidos.Image = CType(resources.GetObject("tabMenuRecibidos.Image"), System.Drawing.Image)
        Me.tabMenuRecibidos.Name = "tabMenuRecibidos"
        Me.tabMenuRecibidos.Text = "Recibiendo"
        '
        'RibbonGroup112
        '
        Me.RibbonGroup112.Items.Add(Me.dateDesde2)
        Me.RibbonGroup112.Items.Add(Me.dateHasta2)
        Me.RibbonGroup112.Items.Add(Me.butActualizar2)
        Me.RibbonGroup112.Name = "RibbonGroup112"
        Me.RibbonGroup112.Text = "Mostrar por rango de fechas"
        '
        'dateDesde2
        '
        Me.dateDesde2.Label = "Desde"
        Me.dateDesde2.Name = "dateDesde2"
        Me.dateDesde2.TextAreaWidth = 80
        '
        'dateHasta2
        '
        Me.dateHasta2.Label = "Hasta "
        Me.dateHasta2.Name = "dateHasta2"
        Me.dateHasta2.TextAreaWidth = 80
        '
        'butActualizar2
        '
        Me.butActualizar2.LargeImage = CType(resources.GetObject("butActualizar2.LargeImage"), System.Drawing.Image)
        Me.butActualizar2.Name = "butActualizar2"
        Me.butActualizar2.SmallImage = CType(resources.GetObject("butActualizar2.SmallImage"), System.Drawing.Image)
        Me.butActualizar2.Text = "Actualizar datos"
        '
        'tabMenuCargas
        '
        Me.tabMenuCargas.Groups.Add(Me.RibbonGroup1121)
        Me.tabMenuCargas.Image = CType(resources.GetObject("tabMenuCargas.Image"), System.Drawing.Image)
        Me.tabMenuCargas.Name = "tabMenuCargas"
        Me.tabMenuCargas.Text = "Historico de Cargas"
        '
        'RibbonGroup1121
        '
        Me.RibbonGroup1121.Items.Add(Me.dateDesde3)
        Me.RibbonGroup1121.Items.Add(Me.dateHasta3)
        Me.RibbonGroup1121.Items.Add(Me.butActualizar21)
        Me.RibbonGroup1121.Name = "RibbonGroup1121"
        Me.RibbonGroup1121.Text = "Mostrar por rango de fechas"
        '
        'dateDesde3
        '
        Me.dateDesde3.Label = "Desde"
        Me.dateDesde3.Name = "dateDesde3"
        Me.dateDesde3.TextAreaWidth = 80
        '
        'dateHasta3
        '
        Me.dateHasta3.Label = "Hasta "
        Me.dateHasta3.Name = "dateHasta3"
        Me.dateHasta3.TextAreaWidth = 80
        '
        'butActualizar21
        '
        Me.butActualizar21.LargeImage = CType(resources.GetObject("butActualizar21.LargeImage"), System.Drawing.Image)
        Me.butActualizar21.Name = "butActualizar21"
        Me.butActualizar21.SmallImage = CType(resources.GetObject("butActualizar21.SmallImage"), System.Drawing.Image)
        Me.butActualizar21.Text = "Actualizar datos"
        '
        'ConfiguracionTabGroup
        '
        Me.ConfiguracionTabGroup.Color = C1.Win.C1Ribbon.ContextualTabColor.Green
        Me.ConfiguracionTabGroup.Name = "ConfiguracionTabGroup"
        Me.ConfiguracionTabGroup.Tabs.Add(Me.tabMenuServidor)
        Me.ConfiguracionTabGroup.Text = "Configuracion"
        '
        'tabMenuServidor
        '
        Me.tabMenuServidor.Groups.Add(Me.RibbonGroup4)
        Me.tabMenuServidor.Groups.Add(Me.RibbonGroup113)
        Me.tabMenuServidor.Image = CType(resources.GetObject("tabMenuServidor.Image"), System.Drawing.Image)
        Me.tabMenuServidor.Name = "tabMenuServidor"
        Me.tabMenuServidor.Text = "Servidor"
        '
        'RibbonGroup4
        '
        Me.RibbonGroup4.Items.Add(Me.btnConexion)
        Me.RibbonGroup4.Items.Add(Me.textConnstring)
        Me.RibbonGroup4.Items.Add(Me.rib_status2)
        Me.RibbonGroup4.Name = "RibbonGroup4"
        Me.RibbonGroup4.Text = "Servidor"
        '
        'btnConexion
        '
        Me.btnConexion.LargeImage = CType(resources.GetObject("btnConexion.LargeImage"), System.Drawing.Image)
        Me.btnConexion.Name = "btnConexion"
        Me.btnConexion.SmallImage = CType(resources.GetObject("btnConexion.SmallImage"), System.Drawing.Image)
        Me.btnConexion.Text = "Conexion a servidor"
        Me.btnConexion.ToolTip = "Abre el asistente para conectarse al servidor de datos"
        '
        'textConnstring
        '
        Me.textConnstring.Label = "ConnString"
        Me.textConnstring.Name = "textConnstring"
        Me.textConnstring.TextAreaWidth = 350
        Me.textConnstring.ToolTip = "Cadena de conexion, para el servidor de datos"
        '
        'rib_status2
        '
        Me.rib_status2.Name = "rib_status2"
        Me.rib_status2.SmallImage = CType(resources.GetObject("rib_status2.SmallImage"), System.Drawing.Image)
        Me.rib_status2.Text = "Desconectado"
        '
        'RibbonGroup113
        '
        Me.RibbonGroup113.Items.Add(Me.chk_guardarLog)
        Me.RibbonGroup113.Items.Add(Me.btn_abrirLog)
        Me.RibbonGroup113.Name = "RibbonGroup113"
        Me.RibbonGroup113.Text = "Registrar eventos"
        '
        'chk_guardarLog
        '
        Me.chk_guardarLog.Name = "chk_guardarLog"
        Me.chk_guardarLog.Text = "Guardar historico"
        '
        'btn_abrirLog
        '
        Me.btn_abrirLog.Name = "btn_abrirLog"
        Me.btn_abrirLog.SmallImage = CType(resources.GetObject("btn_abrirLog.SmallImage"), System.Drawing.Image)
        Me.btn_abrirLog.Text = "Abrir archivo"
        '
        'RibbonQat1
        '
        Me.RibbonQat1.Name = "RibbonQat1"
        '
        'C1StatusBar1
        '
        Me.C1StatusBar1.LeftPaneItems.Add(Me.rib_status)
        Me.C1StatusBar1.LeftPaneItems.Add(Me.RibbonSeparator1)
        Me.C1StatusBar1.LeftPaneItems.Add(Me.lblStatus)
        Me.C1StatusBar1.Location = New System.Drawing.Point(0, 570)
        Me.C1StatusBar1.Name = "C1StatusBar1"
        Me.C1StatusBar1.Size = New System.Drawing.Size(1366, 22)
        Me.C1StatusBar1.VisualStyle = C1.Win.C1Ribbon.VisualStyle.Windows7
        '
        'rib_status
        '
        Me.rib_status.Name = "rib_status"
        Me.rib_status.SmallImage = CType(resources.GetObject("rib_status.SmallImage"), System.Drawing.Image)
        Me.rib_status.Text = "Desconectado.."
        '
        'RibbonSeparator1
        '
        Me.RibbonSeparator1.Name = "RibbonSeparator1"
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Text = ".."
        '
        'C1CommandHolder1
        '
        Me.C1CommandHolder1.Commands.Add(Me.C1Command1)
        Me.C1CommandHolder1.Commands.Add(Me.C1Command2)
        Me.C1CommandHolder1.Owner = Me
        '
        'C1Command1
        '
        Me.C1Command1.Name = "C1Command1"
        Me.C1Command1.Text = "Mensajes programados"
        '
        'C1Command2
        '
        Me.C1Command2.Name = "C1Command2"
        Me.C1Command2.Text = "Enviados"
        '
        'Panel1
        '
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(80, 40)
        Me.Panel1.TabIndex = 0
        '
        '_Book
        '
        Me._Book.CompatibilityMode = C1.C1Excel.CompatibilityMode.NoLimits
        Me._Book.KeepFormulas = False
        '
        'tabCont
        '
        Me.tabCont.Controls.Add(Me.tabDashboardEnvios)
        Me.tabCont.Controls.Add(Me.tabImpExcel)
        Me.tabCont.Controls.Add(Me.tabImpServidor)
        Me.tabCont.Controls.Add(Me.tabPlantillas)
        Me.tabCont.Controls.Add(Me.tabListas)
        Me.tabCont.Controls.Add(Me.tabMensajesEnviados)
        Me.tabCont.Controls.Add(Me.tabMensajesEntrantes)
        Me.tabCont.Controls.Add(Me.tabCargas)
        Me.tabCont.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabCont.Location = New System.Drawing.Point(0, 153)
        Me.tabCont.Name = "tabCont"
        Me.tabCont.SelectedIndex = 7
        Me.tabCont.SelectedTabBold = True
        Me.tabCont.Size = New System.Drawing.Size(1366, 417)
        Me.tabCont.TabIndex = 0
        Me.tabCont.TabsSpacing = 5
        Me.tabCont.TabStyle = C1.Win.C1Command.TabStyleEnum.Office2007
        Me.tabCont.VisualStyle = C1.Win.C1Command.VisualStyle.Office2010Blue
        Me.tabCont.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2010Blue
        '
        'tabDashboardEnvios
        '
        Me.tabDashboardEnvios.Controls.Add(Me.TabControlAdv1)
        Me.tabDashboardEnvios.Controls.Add(Me.GroupBox5)
        Me.tabDashboardEnvios.Image = My.Resources.Resources.chart_pie
        Me.tabDashboardEnvios.Location = New System.Drawing.Point(1, 25)
        Me.tabDashboardEnvios.Margin = New System.Windows.Forms.Padding(2)
        Me.tabDashboardEnvios.Name = "tabDashboardEnvios"
        Me.tabDashboardEnvios.Size = New System.Drawing.Size(1364, 391)
        Me.tabDashboardEnvios.TabIndex = 6
        Me.tabDashboardEnvios.Text = "Dashboard envios"
        '
        'TabControlAdv1
        '
        Me.TabControlAdv1.ActiveTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TabControlAdv1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControlAdv1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.TabControlAdv1.BeforeTouchSize = New System.Drawing.Size(1688, 367)
        Me.TabControlAdv1.Controls.Add(Me.enviadosHoy)
        Me.TabControlAdv1.Controls.Add(Me.enviadosTodos)
        Me.TabControlAdv1.Controls.Add(Me.TabPageAdv1)
        Me.TabControlAdv1.Location = New System.Drawing.Point(9, 104)
        Me.TabControlAdv1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabControlAdv1.Name = "TabControlAdv1"
        Me.TabControlAdv1.Size = New System.Drawing.Size(1688, 367)
        Me.TabControlAdv1.TabIndex = 15
        Me.TabControlAdv1.TabPanelBackColor = System.Drawing.SystemColors.ControlLight
        Me.TabControlAdv1.TabStyle = GetType(Syncfusion.Windows.Forms.Tools.TabRendererDockingWhidbey)
        Me.TabControlAdv1.ThemeName = "TabRendererDockingWhidbey"
        '
        'enviadosHoy
        '
        Me.enviadosHoy.BackColor = System.Drawing.SystemColors.Control
        Me.enviadosHoy.Controls.Add(Me.SfDataGrid1)
        Me.enviadosHoy.Font = New System.Drawing.Font("Century Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.enviadosHoy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.enviadosHoy.Image = Nothing
        Me.enviadosHoy.ImageSize = New System.Drawing.Size(16, 16)
        Me.enviadosHoy.Location = New System.Drawing.Point(1, 26)
        Me.enviadosHoy.Margin = New System.Windows.Forms.Padding(2)
        Me.enviadosHoy.Name = "enviadosHoy"
        Me.enviadosHoy.ShowCloseButton = True
        Me.enviadosHoy.Size = New System.Drawing.Size(1685, 339)
        Me.enviadosHoy.TabIndex = 1
        Me.enviadosHoy.Text = "Resumen de mensajes que se enviarán hoy"
        Me.enviadosHoy.ThemesEnabled = False
        '
        'SfDataGrid1
        '
        Me.SfDataGrid1.AccessibleName = "Table"
        Me.SfDataGrid1.AllowResizingColumns = True
        Me.SfDataGrid1.AutoGenerateColumns = False
        Me.SfDataGrid1.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.Fill
        GridTextColumn1.AllowEditing = False
        GridTextColumn1.AllowResizing = True
        GridTextColumn1.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.Fill
        GridTextColumn1.HeaderText = "Fecha"
        GridTextColumn1.MappingName = "Fecha"
        GridTextColumn1.ShowHeaderToolTip = True
        GridTextColumn1.ShowToolTip = True
        GridNumericColumn1.AllowResizing = True
        GridNumericColumn1.Format = "#"
        GridNumericColumn1.HeaderText = "Id"
        GridNumericColumn1.MappingName = "Id"
        GridNumericColumn1.ShowHeaderToolTip = True
        GridNumericColumn1.ShowToolTip = True
        GridTextColumn2.AllowResizing = True
        GridTextColumn2.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.Fill
        GridTextColumn2.HeaderText = "Tipo"
        GridTextColumn2.MappingName = "Tipo"
        GridTextColumn2.ShowHeaderToolTip = True
        GridTextColumn2.ShowToolTip = True
        GridNumericColumn2.AllowEditing = False
        GridNumericColumn2.AllowResizing = True
        GridNumericColumn2.Format = "#"
        GridNumericColumn2.HeaderText = "Total Cargados"
        GridNumericColumn2.MappingName = "TotalSmsCargados"
        GridNumericColumn2.ShowHeaderToolTip = True
        GridNumericColumn2.ShowToolTip = True
        GridNumericColumn3.AllowEditing = False
        GridNumericColumn3.AllowResizing = True
        GridNumericColumn3.Format = "#"
        GridNumericColumn3.HeaderText = "Procesados"
        GridNumericColumn3.MappingName = "Procesados"
        GridNumericColumn3.ShowHeaderToolTip = True
        GridNumericColumn3.ShowToolTip = True
        GridNumericColumn4.AllowEditing = False
        GridNumericColumn4.AllowResizing = True
        GridNumericColumn4.Format = "#"
        GridNumericColumn4.HeaderText = "Pendientes"
        GridNumericColumn4.MappingName = "Pendientes"
        GridNumericColumn4.ShowHeaderToolTip = True
        GridNumericColumn4.ShowToolTip = True
        GridNumericColumn5.AllowEditing = False
        GridNumericColumn5.AllowResizing = True
        GridNumericColumn5.Format = "#"
        GridNumericColumn5.HeaderText = "En Cola"
        GridNumericColumn5.MappingName = "EnCola"
        GridNumericColumn5.ShowHeaderToolTip = True
        GridNumericColumn5.ShowToolTip = True
        GridNumericColumn6.AllowEditing = False
        GridNumericColumn6.AllowResizing = True
        GridNumericColumn6.Format = "#"
        GridNumericColumn6.HeaderText = "Enviando"
        GridNumericColumn6.MappingName = "Enviando"
        GridNumericColumn6.ShowHeaderToolTip = True
        GridNumericColumn6.ShowToolTip = True
        GridNumericColumn7.AllowEditing = False
        GridNumericColumn7.AllowResizing = True
        GridNumericColumn7.Format = "#"
        GridNumericColumn7.HeaderText = "Enviados"
        GridNumericColumn7.MappingName = "Enviados"
        GridNumericColumn7.ShowHeaderToolTip = True
        GridNumericColumn7.ShowToolTip = True
        GridNumericColumn8.AllowEditing = False
        GridNumericColumn8.AllowResizing = True
        GridNumericColumn8.Format = "#"
        GridNumericColumn8.HeaderText = "Cancelados"
        GridNumericColumn8.MappingName = "Cancelados"
        GridNumericColumn8.ShowHeaderToolTip = True
        GridNumericColumn8.ShowToolTip = True
        GridNumericColumn9.AllowEditing = False
        GridNumericColumn9.AllowResizing = True
        GridNumericColumn9.Format = "#"
        GridNumericColumn9.HeaderText = "Entregados"
        GridNumericColumn9.MappingName = "Entregados"
        GridNumericColumn9.ShowHeaderToolTip = True
        GridNumericColumn9.ShowToolTip = True
        GridNumericColumn10.AllowEditing = False
        GridNumericColumn10.AllowResizing = True
        GridNumericColumn10.Format = "#"
        GridNumericColumn10.HeaderText = "Entrega Confirmada"
        GridNumericColumn10.MappingName = "EntregaConfirmada"
        GridNumericColumn10.ShowHeaderToolTip = True
        GridNumericColumn10.ShowToolTip = True
        GridNumericColumn11.AllowEditing = False
        GridNumericColumn11.AllowResizing = True
        GridNumericColumn11.Format = "#"
        GridNumericColumn11.HeaderText = "Sin Entregar Confirmado"
        GridNumericColumn11.MappingName = "SinEntregarConfirmado"
        GridNumericColumn11.ShowHeaderToolTip = True
        GridNumericColumn11.ShowToolTip = True
        Me.SfDataGrid1.Columns.Add(GridTextColumn1)
        Me.SfDataGrid1.Columns.Add(GridNumericColumn1)
        Me.SfDataGrid1.Columns.Add(GridTextColumn2)
        Me.SfDataGrid1.Columns.Add(GridNumericColumn2)
        Me.SfDataGrid1.Columns.Add(GridNumericColumn3)
        Me.SfDataGrid1.Columns.Add(GridNumericColumn4)
        Me.SfDataGrid1.Columns.Add(GridNumericColumn5)
        Me.SfDataGrid1.Columns.Add(GridNumericColumn6)
        Me.SfDataGrid1.Columns.Add(GridNumericColumn7)
        Me.SfDataGrid1.Columns.Add(GridNumericColumn8)
        Me.SfDataGrid1.Columns.Add(GridNumericColumn9)
        Me.SfDataGrid1.Columns.Add(GridNumericColumn10)
        Me.SfDataGrid1.Columns.Add(GridNumericColumn11)
        Me.SfDataGrid1.DataMember = "estadoEnviosHoy"
        Me.SfDataGrid1.DataSource = Me.DsmensajesBindingSource
        Me.SfDataGrid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SfDataGrid1.Location = New System.Drawing.Point(0, 0)
        Me.SfDataGrid1.Margin = New System.Windows.Forms.Padding(2)
        Me.SfDataGrid1.Name = "SfDataGrid1"
        Me.SfDataGrid1.PreviewRowHeight = 35
        Me.SfDataGrid1.ShowHeaderToolTip = True
        Me.SfDataGrid1.ShowToolTip = True
        Me.SfDataGrid1.Size = New System.Drawing.Size(1685, 339)
        Me.SfDataGrid1.TabIndex = 14
        Me.SfDataGrid1.Text = "SfDataGrid1"
        '
        'MenuCargados
        '
        Me.MenuCargados.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuCargados.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuEliminarCarga, Me.mnuReenviarCola})
        Me.MenuCargados.Name = "ContextMenuStrip1"
        Me.MenuCargados.Size = New System.Drawing.Size(196, 48)
        '
        'mnuEliminarCarga
        '
        Me.mnuEliminarCarga.Name = "mnuEliminarCarga"
        Me.mnuEliminarCarga.Size = New System.Drawing.Size(195, 22)
        Me.mnuEliminarCarga.Text = "Eliminar no enviados"
        Me.mnuEliminarCarga.ToolTipText = "Elimina solo mensajes pendientes o en cola, los enviados no se eliminan"
        '
        'mnuReenviarCola
        '
        Me.mnuReenviarCola.Name = "mnuReenviarCola"
        Me.mnuReenviarCola.Size = New System.Drawing.Size(195, 22)
        Me.mnuReenviarCola.Text = "Reintentar no enviados"
        Me.mnuReenviarCola.ToolTipText = "Procesar mensajes congelados en cola."
        '
        'DsmensajesBindingSource
        '
        Me.DsmensajesBindingSource.DataSource = Me.Ds_mensajes
        Me.DsmensajesBindingSource.Position = 0
        '
        'Ds_mensajes
        '
        Me.Ds_mensajes.DataSetName = "ds_mensajes"
        Me.Ds_mensajes.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'enviadosTodos
        '
        Me.enviadosTodos.BackColor = System.Drawing.SystemColors.ControlLight
        Me.enviadosTodos.Controls.Add(Me.gridCargados)
        Me.enviadosTodos.ForeColor = System.Drawing.SystemColors.ControlText
        Me.enviadosTodos.Image = Nothing
        Me.enviadosTodos.ImageSize = New System.Drawing.Size(16, 16)
        Me.enviadosTodos.Location = New System.Drawing.Point(1, 26)
        Me.enviadosTodos.Margin = New System.Windows.Forms.Padding(2)
        Me.enviadosTodos.Name = "enviadosTodos"
        Me.enviadosTodos.ShowCloseButton = True
        Me.enviadosTodos.Size = New System.Drawing.Size(1685, 339)
        Me.enviadosTodos.TabIndex = 2
        Me.enviadosTodos.Text = "Todos los mensajes cargados"
        Me.enviadosTodos.ThemesEnabled = False
        '
        'gridCargados
        '
        Me.gridCargados.AccessibleName = "Table"
        Me.gridCargados.AllowResizingColumns = True
        Me.gridCargados.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridCargados.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.Fill
        GridTextColumn3.AllowEditing = False
        GridTextColumn3.AllowResizing = True
        GridTextColumn3.HeaderText = "Fecha"
        GridTextColumn3.MappingName = "Fecha"
        GridTextColumn3.ShowHeaderToolTip = True
        GridTextColumn3.ShowToolTip = True
        GridNumericColumn12.AllowResizing = True
        GridNumericColumn12.Format = "#"
        GridNumericColumn12.HeaderText = "Id"
        GridNumericColumn12.MappingName = "id"
        GridNumericColumn12.ShowHeaderToolTip = True
        GridNumericColumn12.ShowToolTip = True
        GridTextColumn4.AllowResizing = True
        GridTextColumn4.HeaderText = "Tipo"
        GridTextColumn4.MappingName = "Tipo"
        GridTextColumn4.ShowHeaderToolTip = True
        GridTextColumn4.ShowToolTip = True
        GridTextColumn5.AllowResizing = True
        GridTextColumn5.HeaderText = "Comentarios"
        GridTextColumn5.MappingName = "comentarios"
        GridTextColumn5.ShowHeaderToolTip = True
        GridTextColumn5.ShowToolTip = True
        GridNumericColumn13.AllowEditing = False
        GridNumericColumn13.AllowResizing = True
        GridNumericColumn13.Format = "#"
        GridNumericColumn13.HeaderText = "Total Cargados"
        GridNumericColumn13.MappingName = "TotalSmsCargados"
        GridNumericColumn13.ShowHeaderToolTip = True
        GridNumericColumn13.ShowToolTip = True
        GridNumericColumn14.AllowEditing = False
        GridNumericColumn14.AllowResizing = True
        GridNumericColumn14.Format = "#"
        GridNumericColumn14.HeaderText = "Procesados"
        GridNumericColumn14.MappingName = "Procesados"
        GridNumericColumn14.ShowHeaderToolTip = True
        GridNumericColumn14.ShowToolTip = True
        GridNumericColumn15.AllowEditing = False
        GridNumericColumn15.AllowResizing = True
        GridNumericColumn15.Format = "#"
        GridNumericColumn15.HeaderText = "Pendientes"
        GridNumericColumn15.MappingName = "Pendientes"
        GridNumericColumn15.ShowHeaderToolTip = True
        GridNumericColumn15.ShowToolTip = True
        GridNumericColumn16.AllowEditing = False
        GridNumericColumn16.AllowResizing = True
        GridNumericColumn16.Format = "#"
        GridNumericColumn16.HeaderText = "En Cola"
        GridNumericColumn16.MappingName = "EnCola"
        GridNumericColumn16.ShowHeaderToolTip = True
        GridNumericColumn16.ShowToolTip = True
        GridNumericColumn17.AllowEditing = False
        GridNumericColumn17.AllowResizing = True
        GridNumericColumn17.Format = "#"
        GridNumericColumn17.HeaderText = "Enviando"
        GridNumericColumn17.MappingName = "Enviando"
        GridNumericColumn17.ShowHeaderToolTip = True
        GridNumericColumn17.ShowToolTip = True
        GridNumericColumn18.AllowEditing = False
        GridNumericColumn18.AllowResizing = True
        GridNumericColumn18.Format = "#"
        GridNumericColumn18.HeaderText = "Enviados"
        GridNumericColumn18.MappingName = "Enviados"
        GridNumericColumn18.ShowHeaderToolTip = True
        GridNumericColumn18.ShowToolTip = True
        GridNumericColumn19.AllowEditing = False
        GridNumericColumn19.AllowResizing = True
        GridNumericColumn19.Format = "#"
        GridNumericColumn19.HeaderText = "Cancelados"
        GridNumericColumn19.MappingName = "Cancelados"
        GridNumericColumn19.ShowHeaderToolTip = True
        GridNumericColumn19.ShowToolTip = True
        GridNumericColumn20.AllowEditing = False
        GridNumericColumn20.AllowResizing = True
        GridNumericColumn20.Format = "#"
        GridNumericColumn20.HeaderText = "Entregados"
        GridNumericColumn20.MappingName = "Entregados"
        GridNumericColumn20.ShowHeaderToolTip = True
        GridNumericColumn20.ShowToolTip = True
        GridNumericColumn21.AllowEditing = False
        GridNumericColumn21.AllowResizing = True
        GridNumericColumn21.Format = "#"
        GridNumericColumn21.HeaderText = "Entrega Confirmada"
        GridNumericColumn21.MappingName = "EntregaConfirmada"
        GridNumericColumn21.ShowHeaderToolTip = True
        GridNumericColumn21.ShowToolTip = True
        GridNumericColumn22.AllowEditing = False
        GridNumericColumn22.AllowResizing = True
        GridNumericColumn22.Format = "#"
        GridNumericColumn22.HeaderText = "Sin Entregar Confirmado"
        GridNumericColumn22.MappingName = "SinEntregarConfirmado"
        GridNumericColumn22.ShowHeaderToolTip = True
        GridNumericColumn22.ShowToolTip = True
        Me.gridCargados.Columns.Add(GridTextColumn3)
        Me.gridCargados.Columns.Add(GridNumericColumn12)
        Me.gridCargados.Columns.Add(GridTextColumn4)
        Me.gridCargados.Columns.Add(GridTextColumn5)
        Me.gridCargados.Columns.Add(GridNumericColumn13)
        Me.gridCargados.Columns.Add(GridNumericColumn14)
        Me.gridCargados.Columns.Add(GridNumericColumn15)
        Me.gridCargados.Columns.Add(GridNumericColumn16)
        Me.gridCargados.Columns.Add(GridNumericColumn17)
        Me.gridCargados.Columns.Add(GridNumericColumn18)
        Me.gridCargados.Columns.Add(GridNumericColumn19)
        Me.gridCargados.Columns.Add(GridNumericColumn20)
        Me.gridCargados.Columns.Add(GridNumericColumn21)
        Me.gridCargados.Columns.Add(GridNumericColumn22)
        Me.gridCargados.ContextMenuStrip = Me.MenuCargados
        Me.gridCargados.DataMember = "estadoTodosEnvios"
        Me.gridCargados.DataSource = Me.DsmensajesBindingSource
        Me.gridCargados.Location = New System.Drawing.Point(2, 2)
        Me.gridCargados.Margin = New System.Windows.Forms.Padding(2)
        Me.gridCargados.Name = "gridCargados"
        Me.gridCargados.PreviewRowHeight = 35
        Me.gridCargados.ShowHeaderToolTip = True
        Me.gridCargados.ShowToolTip = True
        Me.gridCargados.Size = New System.Drawing.Size(1679, 413)
        Me.gridCargados.TabIndex = 12
        Me.gridCargados.Text = "SfDataGrid2"
        '
        'TabPageAdv1
        '
        Me.TabPageAdv1.Controls.Add(Me.SfDataGrid3)
        Me.TabPageAdv1.Image = Nothing
        Me.TabPageAdv1.ImageSize = New System.Drawing.Size(19, 19)
        Me.TabPageAdv1.Location = New System.Drawing.Point(1, 26)
        Me.TabPageAdv1.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPageAdv1.Name = "TabPageAdv1"
        Me.TabPageAdv1.ShowCloseButton = True
        Me.TabPageAdv1.Size = New System.Drawing.Size(1685, 339)
        Me.TabPageAdv1.TabIndex = 3
        Me.TabPageAdv1.Text = "Envios por hora"
        Me.TabPageAdv1.ThemesEnabled = False
        '
        'SfDataGrid3
        '
        Me.SfDataGrid3.AccessibleName = "Table"
        Me.SfDataGrid3.AllowResizingColumns = True
        Me.SfDataGrid3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SfDataGrid3.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.Fill
        GridDateTimeColumn1.AllowResizing = True
        GridDateTimeColumn1.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.Cells
        GridDateTimeColumn1.HeaderText = "Fecha"
        GridDateTimeColumn1.MappingName = "fecha"
        GridDateTimeColumn1.MaxDateTime = New Date(9999, 12, 31, 23, 59, 59, 999)
        GridDateTimeColumn1.ShowHeaderToolTip = True
        GridDateTimeColumn1.ShowToolTip = True
        GridDateTimeColumn1.Width = 150.0R
        GridNumericColumn23.AllowResizing = True
        GridNumericColumn23.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.Cells
        GridNumericColumn23.HeaderText = "Hora"
        GridNumericColumn23.MappingName = "hora"
        GridNumericColumn23.ShowHeaderToolTip = True
        GridNumericColumn23.ShowToolTip = True
        GridNumericColumn23.Width = 150.0R
        GridNumericColumn24.AllowResizing = True
        GridNumericColumn24.HeaderText = "Mensajes"
        GridNumericColumn24.MappingName = "mensajes"
        GridNumericColumn24.ShowHeaderToolTip = True
        GridNumericColumn24.ShowToolTip = True
        Me.SfDataGrid3.Columns.Add(GridDateTimeColumn1)
        Me.SfDataGrid3.Columns.Add(GridNumericColumn23)
        Me.SfDataGrid3.Columns.Add(GridNumericColumn24)
        Me.SfDataGrid3.DataMember = "vEnviosxHora"
        Me.SfDataGrid3.DataSource = Me.DsmensajesBindingSource
        Me.SfDataGrid3.Location = New System.Drawing.Point(4, 2)
        Me.SfDataGrid3.Margin = New System.Windows.Forms.Padding(2)
        Me.SfDataGrid3.Name = "SfDataGrid3"
        Me.SfDataGrid3.PreviewRowHeight = 35
        Me.SfDataGrid3.ShowHeaderToolTip = True
        Me.SfDataGrid3.ShowToolTip = True
        Me.SfDataGrid3.Size = New System.Drawing.Size(1680, 370)
        Me.SfDataGrid3.TabIndex = 13
        Me.SfDataGrid3.Text = "SfDataGrid2"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.txtContarTodosMisSmsHoy)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.contarMisSinEnviar)
        Me.GroupBox5.Controls.Add(Me.contarMisEnviadosHoy)
        Me.GroupBox5.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(8, 11)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(287, 88)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Estado de mis mensajes de hoy"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.YellowGreen
        Me.Label14.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(114, 23)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(59, 16)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "Enviados"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.Label16.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(14, 21)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(68, 17)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Por enviar"
        '
        'txtContarTodosMisSmsHoy
        '
        Me.txtContarTodosMisSmsHoy.AccessibleName = "Button"
        Me.txtContarTodosMisSmsHoy.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.txtContarTodosMisSmsHoy.Font = New System.Drawing.Font("Segoe UI Symbol", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtContarTodosMisSmsHoy.ForeColor = System.Drawing.Color.White
        Me.txtContarTodosMisSmsHoy.Location = New System.Drawing.Point(14, 21)
        Me.txtContarTodosMisSmsHoy.Margin = New System.Windows.Forms.Padding(2)
        Me.txtContarTodosMisSmsHoy.Name = "txtContarTodosMisSmsHoy"
        Me.txtContarTodosMisSmsHoy.Size = New System.Drawing.Size(87, 48)
        Me.txtContarTodosMisSmsHoy.Style.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.txtContarTodosMisSmsHoy.Style.ForeColor = System.Drawing.Color.White
        Me.txtContarTodosMisSmsHoy.TabIndex = 15
        Me.txtContarTodosMisSmsHoy.Text = "0"
        Me.txtContarTodosMisSmsHoy.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.HotPink
        Me.Label15.Font = New System.Drawing.Font("Century Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(202, 22)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(66, 17)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Sin enviar"
        '
        'contarMisSinEnviar
        '
        Me.contarMisSinEnviar.AccessibleName = "Button"
        Me.contarMisSinEnviar.BackColor = System.Drawing.Color.HotPink
        Me.contarMisSinEnviar.Font = New System.Drawing.Font("Segoe UI Symbol", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contarMisSinEnviar.ForeColor = System.Drawing.Color.White
        Me.contarMisSinEnviar.Location = New System.Drawing.Point(192, 21)
        Me.contarMisSinEnviar.Margin = New System.Windows.Forms.Padding(2)
        Me.contarMisSinEnviar.Name = "contarMisSinEnviar"
        Me.contarMisSinEnviar.Size = New System.Drawing.Size(82, 48)
        Me.contarMisSinEnviar.Style.BackColor = System.Drawing.Color.HotPink
        Me.contarMisSinEnviar.Style.ForeColor = System.Drawing.Color.White
        Me.contarMisSinEnviar.TabIndex = 13
        Me.contarMisSinEnviar.Text = "0"
        Me.contarMisSinEnviar.UseVisualStyleBackColor = False
        '
        'contarMisEnviadosHoy
        '
        Me.contarMisEnviadosHoy.AccessibleName = "Button"
        Me.contarMisEnviadosHoy.BackColor = System.Drawing.Color.YellowGreen
        Me.contarMisEnviadosHoy.Font = New System.Drawing.Font("Segoe UI Symbol", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.contarMisEnviadosHoy.ForeColor = System.Drawing.Color.White
        Me.contarMisEnviadosHoy.Location = New System.Drawing.Point(105, 22)
        Me.contarMisEnviadosHoy.Margin = New System.Windows.Forms.Padding(2)
        Me.contarMisEnviadosHoy.Name = "contarMisEnviadosHoy"
        Me.contarMisEnviadosHoy.Size = New System.Drawing.Size(82, 47)
        Me.contarMisEnviadosHoy.Style.BackColor = System.Drawing.Color.YellowGreen
        Me.contarMisEnviadosHoy.Style.ForeColor = System.Drawing.Color.White
        Me.contarMisEnviadosHoy.TabIndex = 1
        Me.contarMisEnviadosHoy.Text = "0"
        Me.contarMisEnviadosHoy.UseVisualStyleBackColor = False
        '
        'tabImpExcel
        '
        Me.tabImpExcel.Controls.Add(Me.C1DockingTab2)
        Me.tabImpExcel.Image = My.Resources.Resources.page_white_excel
        Me.tabImpExcel.Location = New System.Drawing.Point(1, 25)
        Me.tabImpExcel.Margin = New System.Windows.Forms.Padding(2)
        Me.tabImpExcel.Name = "tabImpExcel"
        Me.tabImpExcel.Size = New System.Drawing.Size(1364, 391)
        Me.tabImpExcel.TabIndex = 1
        Me.tabImpExcel.Text = "Crear sms desde Excel"
        '
        'C1DockingTab2
        '
        Me.C1DockingTab2.Controls.Add(Me.tab_plantilladelmensaje)
        Me.C1DockingTab2.Controls.Add(Me.tab_datosdelarchivo)
        Me.C1DockingTab2.Controls.Add(Me.tab_mensajesparaenviar)
        Me.C1DockingTab2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab2.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab2.Margin = New System.Windows.Forms.Padding(2)
        Me.C1DockingTab2.Name = "C1DockingTab2"
        Me.C1DockingTab2.SelectedTabBold = True
        Me.C1DockingTab2.Size = New System.Drawing.Size(1364, 391)
        Me.C1DockingTab2.TabIndex = 10
        Me.C1DockingTab2.TabsSpacing = 5
        Me.C1DockingTab2.TabStyle = C1.Win.C1Command.TabStyleEnum.Office2007
        Me.C1DockingTab2.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2010Blue
        '
        'tab_plantilladelmensaje
        '
        Me.tab_plantilladelmensaje.Controls.Add(Me.pnl_notificError)
        Me.tab_plantilladelmensaje.Controls.Add(Me.FlowLayoutPanel1)
        Me.tab_plantilladelmensaje.Controls.Add(Me.grpTextoMensaje)
        Me.tab_plantilladelmensaje.Controls.Add(Me.link_verdatos)
        Me.tab_plantilladelmensaje.Controls.Add(Me.grp_plantilla)
        Me.tab_plantilladelmensaje.Controls.Add(Me.GroupBox2)
        Me.tab_plantilladelmensaje.Controls.Add(Me.grid_previewMensajes)
        Me.tab_plantilladelmensaje.Controls.Add(Me.Label5)
        Me.tab_plantilladelmensaje.Controls.Add(Me.grid_previewExcel)
        Me.tab_plantilladelmensaje.Controls.Add(Me.Label3)
        Me.tab_plantilladelmensaje.Location = New System.Drawing.Point(1, 24)
        Me.tab_plantilladelmensaje.Margin = New System.Windows.Forms.Padding(2)
        Me.tab_plantilladelmensaje.Name = "tab_plantilladelmensaje"
        Me.tab_plantilladelmensaje.Size = New System.Drawing.Size(1362, 366)
        Me.tab_plantilladelmensaje.TabIndex = 0
        Me.tab_plantilladelmensaje.Text = "Plantilla del mensaje"
        '
        'pnl_notificError
        '
        Me.pnl_notificError.BackColor = System.Drawing.Color.Transparent
        Me.pnl_notificError.Controls.Add(Me.lblErrores)
        Me.pnl_notificError.Controls.Add(Me.lblIgnorados)
        Me.pnl_notificError.Location = New System.Drawing.Point(548, 294)
        Me.pnl_notificError.Margin = New System.Windows.Forms.Padding(2)
        Me.pnl_notificError.Name = "pnl_notificError"
        Me.pnl_notificError.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.pnl_notificError.Size = New System.Drawing.Size(437, 15)
        Me.pnl_notificError.TabIndex = 35
        Me.pnl_notificError.Visible = False
        '
        'lblErrores
        '
        Me.lblErrores.AutoSize = True
        Me.lblErrores.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblErrores.ForeColor = System.Drawing.Color.Red
        Me.lblErrores.Location = New System.Drawing.Point(264, 0)
        Me.lblErrores.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblErrores.Name = "lblErrores"
        Me.lblErrores.Size = New System.Drawing.Size(171, 13)
        Me.lblErrores.TabIndex = 22
        Me.lblErrores.Text = "Se encontraron errores en la carga"
        '
        'lblIgnorados
        '
        Me.lblIgnorados.AutoSize = True
        Me.lblIgnorados.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblIgnorados.ForeColor = System.Drawing.Color.Red
        Me.lblIgnorados.Location = New System.Drawing.Point(106, 0)
        Me.lblIgnorados.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblIgnorados.Name = "lblIgnorados"
        Me.lblIgnorados.Size = New System.Drawing.Size(154, 13)
        Me.lblIgnorados.TabIndex = 24
        Me.lblIgnorados.Text = "Se ignoraron X filas con errores"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.Transparent
        Me.FlowLayoutPanel1.Controls.Add(Me.lblCargados)
        Me.FlowLayoutPanel1.Controls.Add(Me.link_vermensajes)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(208, 294)
        Me.FlowLayoutPanel1.Margin = New System.Windows.Forms.Padding(2)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(335, 15)
        Me.FlowLayoutPanel1.TabIndex = 34
        '
        'lblCargados
        '
        Me.lblCargados.AutoSize = True
        Me.lblCargados.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblCargados.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargados.Location = New System.Drawing.Point(2, 0)
        Me.lblCargados.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCargados.Name = "lblCargados"
        Me.lblCargados.Size = New System.Drawing.Size(144, 13)
        Me.lblCargados.TabIndex = 32
        Me.lblCargados.TabStop = True
        Me.lblCargados.Text = "Se cargaron X mensajes"
        '
        'link_vermensajes
        '
        Me.link_vermensajes.AutoSize = True
        Me.link_vermensajes.BackColor = System.Drawing.Color.Transparent
        Me.link_vermensajes.Location = New System.Drawing.Point(150, 0)
        Me.link_vermensajes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.link_vermensajes.Name = "link_vermensajes"
        Me.link_vermensajes.Size = New System.Drawing.Size(115, 13)
        Me.link_vermensajes.TabIndex = 19
        Me.link_vermensajes.TabStop = True
        Me.link_vermensajes.Text = "Ver todos los mensajes"
        Me.link_vermensajes.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grpTextoMensaje
        '
        Me.grpTextoMensaje.BackColor = System.Drawing.Color.Transparent
        Me.grpTextoMensaje.Controls.Add(Me.txtTextoMensaje)
        Me.grpTextoMensaje.Controls.Add(Me.lbl_caracteresRestantes)
        Me.grpTextoMensaje.Controls.Add(Me.guardarPlantilla)
        Me.grpTextoMensaje.Controls.Add(Me.chkUsarPlantilla)
        Me.grpTextoMensaje.Controls.Add(Me.Label10)
        Me.grpTextoMensaje.Location = New System.Drawing.Point(352, 2)
        Me.grpTextoMensaje.Margin = New System.Windows.Forms.Padding(2)
        Me.grpTextoMensaje.Name = "grpTextoMensaje"
        Me.grpTextoMensaje.Padding = New System.Windows.Forms.Padding(2)
        Me.grpTextoMensaje.Size = New System.Drawing.Size(650, 67)
        Me.grpTextoMensaje.TabIndex = 33
        Me.grpTextoMensaje.TabStop = False
        Me.grpTextoMensaje.Text = "Texto del mensaje"
        '
        'txtTextoMensaje
        '
        Me.txtTextoMensaje.BorderColor = System.Drawing.Color.FromArgb(CType(CType(177, Byte), Integer), CType(CType(187, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.txtTextoMensaje.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTextoMensaje.Location = New System.Drawing.Point(7, 15)
        Me.txtTextoMensaje.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTextoMensaje.MaxLength = 200
        Me.txtTextoMensaje.Multiline = True
        Me.txtTextoMensaje.Name = "txtTextoMensaje"
        Me.txtTextoMensaje.Size = New System.Drawing.Size(637, 28)
        Me.txtTextoMensaje.TabIndex = 3
        Me.txtTextoMensaje.Tag = Nothing
        Me.C1SuperTooltip1.SetToolTip(Me.txtTextoMensaje, "Escriba la plantilla para la construcción de la lista de mensajes")
        Me.txtTextoMensaje.Value = My.MySettings.Default.ultimoMensaje
        Me.txtTextoMensaje.VisualStyle = C1.Win.C1Input.VisualStyle.Office2010Blue
        Me.txtTextoMensaje.VisualStyleBaseStyle = C1.Win.C1Input.VisualStyle.Office2010Blue
        '
        'lbl_caracteresRestantes
        '
        Me.lbl_caracteresRestantes.AutoSize = True
        Me.lbl_caracteresRestantes.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lbl_caracteresRestantes.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_caracteresRestantes.Location = New System.Drawing.Point(10, 48)
        Me.lbl_caracteresRestantes.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lbl_caracteresRestantes.Name = "lbl_caracteresRestantes"
        Me.lbl_caracteresRestantes.Size = New System.Drawing.Size(25, 13)
        Me.lbl_caracteresRestantes.TabIndex = 24
        Me.lbl_caracteresRestantes.Text = "160"
        '
        'guardarPlantilla
        '
        Me.guardarPlantilla.AutoSize = True
        Me.guardarPlantilla.BackColor = System.Drawing.Color.Transparent
        Me.guardarPlantilla.Location = New System.Drawing.Point(454, 50)
        Me.guardarPlantilla.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.guardarPlantilla.Name = "guardarPlantilla"
        Me.guardarPlantilla.Size = New System.Drawing.Size(112, 13)
        Me.guardarPlantilla.TabIndex = 27
        Me.guardarPlantilla.TabStop = True
        Me.guardarPlantilla.Text = "Guardar como plantilla"
        '
        'chkUsarPlantilla
        '
        Me.chkUsarPlantilla.AutoSize = True
        Me.chkUsarPlantilla.BackColor = System.Drawing.Color.Transparent
        Me.chkUsarPlantilla.Location = New System.Drawing.Point(236, 49)
        Me.chkUsarPlantilla.Margin = New System.Windows.Forms.Padding(2)
        Me.chkUsarPlantilla.Name = "chkUsarPlantilla"
        Me.chkUsarPlantilla.Size = New System.Drawing.Size(221, 17)
        Me.chkUsarPlantilla.TabIndex = 30
        Me.chkUsarPlantilla.Text = "Usar una plantilla para crear los mensajes"
        Me.C1SuperTooltip1.SetToolTip(Me.chkUsarPlantilla, "Los mensajes ya están en una columna")
        Me.chkUsarPlantilla.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.Gray
        Me.Label10.Location = New System.Drawing.Point(33, 48)
        Me.Label10.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(103, 13)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "caracteres restantes"
        '
        'link_verdatos
        '
        Me.link_verdatos.AutoSize = True
        Me.link_verdatos.BackColor = System.Drawing.Color.Transparent
        Me.link_verdatos.Location = New System.Drawing.Point(193, 162)
        Me.link_verdatos.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.link_verdatos.Name = "link_verdatos"
        Me.link_verdatos.Size = New System.Drawing.Size(97, 13)
        Me.link_verdatos.TabIndex = 26
        Me.link_verdatos.TabStop = True
        Me.link_verdatos.Text = "Ver todos los datos"
        Me.link_verdatos.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp_plantilla
        '
        Me.grp_plantilla.BackColor = System.Drawing.Color.Transparent
        Me.grp_plantilla.Controls.Add(Me.Label13)
        Me.grp_plantilla.Controls.Add(Me.listPlantillas)
        Me.grp_plantilla.Controls.Add(Me.txtTextoEjemplo)
        Me.grp_plantilla.Controls.Add(Me.Label1)
        Me.grp_plantilla.Controls.Add(Me.link_copiarejemplo)
        Me.grp_plantilla.Location = New System.Drawing.Point(352, 73)
        Me.grp_plantilla.Margin = New System.Windows.Forms.Padding(2)
        Me.grp_plantilla.Name = "grp_plantilla"
        Me.grp_plantilla.Padding = New System.Windows.Forms.Padding(2)
        Me.grp_plantilla.Size = New System.Drawing.Size(650, 89)
        Me.grp_plantilla.TabIndex = 31
        Me.grp_plantilla.TabStop = False
        Me.grp_plantilla.Text = "Seleccione una plantilla"
        Me.grp_plantilla.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Location = New System.Drawing.Point(4, 19)
        Me.Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "Plantillas"
        '
        'listPlantillas
        '
        Me.listPlantillas.AllowFiltering = False
        Me.listPlantillas.AllowNewText = False
        Me.listPlantillas.AlphaBlendSelectionColor = System.Drawing.Color.FromArgb(CType(CType(130, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.listPlantillas.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.listPlantillas.BeforeTouchSize = New System.Drawing.Size(592, 19)
        Me.listPlantillas.Border3DStyle = System.Windows.Forms.Border3DStyle.RaisedInner
        Me.listPlantillas.DataSource = Me.misPlantillasBindingSource
        Me.listPlantillas.DisplayMember = "texto"
        Me.listPlantillas.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.listPlantillas.Filter = Nothing
        Me.listPlantillas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.listPlantillas.Location = New System.Drawing.Point(52, 16)
        Me.listPlantillas.Margin = New System.Windows.Forms.Padding(2)
        Me.listPlantillas.MaxDropDownItems = 19
        Me.listPlantillas.MetroColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(165, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.listPlantillas.Name = "listPlantillas"
        Me.listPlantillas.ScrollMetroColorTable = MetroColorTable1
        Me.listPlantillas.Size = New System.Drawing.Size(592, 19)
        Me.listPlantillas.Style = Syncfusion.Windows.Forms.VisualStyle.Metro
        Me.listPlantillas.TabIndex = 28
        Me.listPlantillas.ThemeName = "Office2016White"
        Me.C1SuperTooltip1.SetToolTip(Me.listPlantillas, "Elija una plantilla de la lista")
        Me.listPlantillas.ValueMember = "texto"
        '
        'misPlantillasBindingSource
        '
        Me.misPlantillasBindingSource.AllowNew = False
        Me.misPlantillasBindingSource.DataMember = "misPlantillas"
        Me.misPlantillasBindingSource.DataSource = Me.ds_plantillas
        '
        'txtTextoEjemplo
        '
        Me.txtTextoEjemplo.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtTextoEjemplo.Location = New System.Drawing.Point(6, 50)
        Me.txtTextoEjemplo.Margin = New System.Windows.Forms.Padding(2)
        Me.txtTextoEjemplo.Multiline = True
        Me.txtTextoEjemplo.Name = "txtTextoEjemplo"
        Me.txtTextoEjemplo.ReadOnly = True
        Me.txtTextoEjemplo.Size = New System.Drawing.Size(569, 34)
        Me.txtTextoEjemplo.TabIndex = 2
        Me.txtTextoEjemplo.Text = "Estimado <columna3>, Cooperativa le recuerda que su cuota #<columna4> por <column" &
    "a6> <columna7> vence en fecha <columna5>. Contactenos al 355-5555" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(4, 35)
        Me.Label1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Ejemplo"
        '
        'link_copiarejemplo
        '
        Me.link_copiarejemplo.AutoSize = True
        Me.link_copiarejemplo.BackColor = System.Drawing.Color.Transparent
        Me.link_copiarejemplo.Location = New System.Drawing.Point(50, 35)
        Me.link_copiarejemplo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.link_copiarejemplo.Name = "link_copiarejemplo"
        Me.link_copiarejemplo.Size = New System.Drawing.Size(78, 13)
        Me.link_copiarejemplo.TabIndex = 6
        Me.link_copiarejemplo.TabStop = True
        Me.link_copiarejemplo.Text = "Usar este texto"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.num_columnamensajes)
        Me.GroupBox2.Controls.Add(Me.chkUsarColumna)
        Me.GroupBox2.Controls.Add(Me.chkVerificarDatos)
        Me.GroupBox2.Controls.Add(Me.chk_enviarahora)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.num_columnaFechas)
        Me.GroupBox2.Controls.Add(Me.num_columnaTelefonos)
        Me.GroupBox2.Controls.Add(Me.lblColumnaFechas)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 2)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(338, 99)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Paso 2: Configurar columnas/plantillas de mensajes"
        '
        'num_columnamensajes
        '
        Me.num_columnamensajes.Enabled = False
        Me.num_columnamensajes.Location = New System.Drawing.Point(286, 43)
        Me.num_columnamensajes.Margin = New System.Windows.Forms.Padding(2)
        Me.num_columnamensajes.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.num_columnamensajes.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_columnamensajes.Name = "num_columnamensajes"
        Me.num_columnamensajes.Size = New System.Drawing.Size(38, 20)
        Me.num_columnamensajes.TabIndex = 23
        Me.num_columnamensajes.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'chkUsarColumna
        '
        Me.chkUsarColumna.AutoSize = True
        Me.chkUsarColumna.BackColor = System.Drawing.Color.Transparent
        Me.chkUsarColumna.Location = New System.Drawing.Point(8, 44)
        Me.chkUsarColumna.Margin = New System.Windows.Forms.Padding(2)
        Me.chkUsarColumna.Name = "chkUsarColumna"
        Me.chkUsarColumna.Size = New System.Drawing.Size(256, 17)
        Me.chkUsarColumna.TabIndex = 33
        Me.chkUsarColumna.Text = "Usar texto del mensaje sin plantilla en la columna"
        Me.C1SuperTooltip1.SetToolTip(Me.chkUsarColumna, "Usar el texto sin plantilla  según una columna del archivo excel<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.chkUsarColumna.UseVisualStyleBackColor = False
        '
        'chkVerificarDatos
        '
        Me.chkVerificarDatos.AutoSize = True
        Me.chkVerificarDatos.BackColor = System.Drawing.Color.Transparent
        Me.chkVerificarDatos.Checked = True
        Me.chkVerificarDatos.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkVerificarDatos.Location = New System.Drawing.Point(8, 19)
        Me.chkVerificarDatos.Margin = New System.Windows.Forms.Padding(2)
        Me.chkVerificarDatos.Name = "chkVerificarDatos"
        Me.chkVerificarDatos.Size = New System.Drawing.Size(104, 17)
        Me.chkVerificarDatos.TabIndex = 31
        Me.chkVerificarDatos.Text = "Verificar y limpiar"
        Me.C1SuperTooltip1.SetToolTip(Me.chkVerificarDatos, "detectar y limpiar numeros incorrectos, fechas invalidas y mensajes demasiado lar" &
        "gos<br>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.chkVerificarDatos.UseVisualStyleBackColor = False
        '
        'chk_enviarahora
        '
        Me.chk_enviarahora.AutoSize = True
        Me.chk_enviarahora.BackColor = System.Drawing.Color.Transparent
        Me.chk_enviarahora.Checked = True
        Me.chk_enviarahora.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk_enviarahora.Location = New System.Drawing.Point(8, 70)
        Me.chk_enviarahora.Margin = New System.Windows.Forms.Padding(2)
        Me.chk_enviarahora.Name = "chk_enviarahora"
        Me.chk_enviarahora.Size = New System.Drawing.Size(86, 17)
        Me.chk_enviarahora.TabIndex = 29
        Me.chk_enviarahora.Text = "Enviar ahora"
        Me.C1SuperTooltip1.SetToolTip(Me.chk_enviarahora, "Enviar todos los mensajes en fecha seleccionada")
        Me.chk_enviarahora.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(180, 21)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(109, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Columna de telefonos"
        '
        'num_columnaFechas
        '
        Me.num_columnaFechas.Enabled = False
        Me.num_columnaFechas.Location = New System.Drawing.Point(286, 68)
        Me.num_columnaFechas.Margin = New System.Windows.Forms.Padding(2)
        Me.num_columnaFechas.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.num_columnaFechas.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_columnaFechas.Name = "num_columnaFechas"
        Me.num_columnaFechas.Size = New System.Drawing.Size(38, 20)
        Me.num_columnaFechas.TabIndex = 20
        Me.num_columnaFechas.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'num_columnaTelefonos
        '
        Me.num_columnaTelefonos.Location = New System.Drawing.Point(286, 18)
        Me.num_columnaTelefonos.Margin = New System.Windows.Forms.Padding(2)
        Me.num_columnaTelefonos.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.num_columnaTelefonos.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.num_columnaTelefonos.Name = "num_columnaTelefonos"
        Me.num_columnaTelefonos.Size = New System.Drawing.Size(38, 20)
        Me.num_columnaTelefonos.TabIndex = 21
        Me.num_columnaTelefonos.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'lblColumnaFechas
        '
        Me.lblColumnaFechas.AutoSize = True
        Me.lblColumnaFechas.BackColor = System.Drawing.Color.Transparent
        Me.lblColumnaFechas.Location = New System.Drawing.Point(141, 71)
        Me.lblColumnaFechas.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblColumnaFechas.Name = "lblColumnaFechas"
        Me.lblColumnaFechas.Size = New System.Drawing.Size(149, 13)
        Me.lblColumnaFechas.TabIndex = 17
        Me.lblColumnaFechas.Text = "Usar las fechas de la columna"
        '
        'grid_previewMensajes
        '
        Me.grid_previewMensajes.AllowEditing = False
        Me.grid_previewMensajes.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grid_previewMensajes.AutoResize = True
        Me.grid_previewMensajes.ColumnInfo = "10,1,0,0,0,95,Columns:1{Width:79;Caption:""Fecha"";Style:""Format:""""d"""";"";}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:84;Caption:""Nro telefono"";}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:910;Capti" &
    "on:""Mensaje"";}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.grid_previewMensajes.Location = New System.Drawing.Point(10, 311)
        Me.grid_previewMensajes.Margin = New System.Windows.Forms.Padding(2)
        Me.grid_previewMensajes.Name = "grid_previewMensajes"
        Me.grid_previewMensajes.Rows.Count = 12
        Me.grid_previewMensajes.Rows.DefaultSize = 19
        Me.grid_previewMensajes.Size = New System.Drawing.Size(1680, 152)
        Me.grid_previewMensajes.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(9, 162)
        Me.Label5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(178, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Vista previa del Excel (solo 100 filas)"
        '
        'grid_previewExcel
        '
        Me.grid_previewExcel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grid_previewExcel.AutoResize = True
        Me.grid_previewExcel.ColumnInfo = "10,1,0,0,0,95,Columns:"
        Me.grid_previewExcel.Location = New System.Drawing.Point(10, 178)
        Me.grid_previewExcel.Margin = New System.Windows.Forms.Padding(2)
        Me.grid_previewExcel.Name = "grid_previewExcel"
        Me.grid_previewExcel.Rows.Count = 12
        Me.grid_previewExcel.Rows.DefaultSize = 19
        Me.grid_previewExcel.Size = New System.Drawing.Size(1681, 112)
        Me.grid_previewExcel.TabIndex = 11
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(9, 296)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(194, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Vista previa de mensajes (solo 100 filas)"
        '
        'tab_datosdelarchivo
        '
        Me.tab_datosdelarchivo.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tab_datosdelarchivo.Controls.Add(Me._tab)
        Me.tab_datosdelarchivo.Location = New System.Drawing.Point(1, 24)
        Me.tab_datosdelarchivo.Margin = New System.Windows.Forms.Padding(2)
        Me.tab_datosdelarchivo.Name = "tab_datosdelarchivo"
        Me.tab_datosdelarchivo.Size = New System.Drawing.Size(1362, 366)
        Me.tab_datosdelarchivo.TabIndex = 1
        Me.tab_datosdelarchivo.Text = "Datos del archivo"
        '
        '_tab
        '
        Me._tab.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me._tab.Controls.Add(Me.tabPage1)
        Me._tab.Dock = System.Windows.Forms.DockStyle.Fill
        Me._tab.Location = New System.Drawing.Point(0, 0)
        Me._tab.Margin = New System.Windows.Forms.Padding(2)
        Me._tab.Multiline = True
        Me._tab.Name = "_tab"
        Me._tab.Padding = New System.Drawing.Point(0, 0)
        Me._tab.SelectedIndex = 0
        Me._tab.Size = New System.Drawing.Size(1362, 366)
        Me._tab.TabIndex = 9
        '
        'tabPage1
        '
        Me.tabPage1.Controls.Add(Me._flex_excel)
        Me.tabPage1.Location = New System.Drawing.Point(4, 4)
        Me.tabPage1.Margin = New System.Windows.Forms.Padding(2)
        Me.tabPage1.Name = "tabPage1"
        Me.tabPage1.Size = New System.Drawing.Size(1354, 340)
        Me.tabPage1.TabIndex = 0
        Me.tabPage1.Text = "Sheet 1"
        '
        '_flex_excel
        '
        Me._flex_excel.AllowMerging = C1.Win.C1FlexGrid.AllowMergingEnum.FixedOnly
        Me._flex_excel.AutoResize = True
        Me._flex_excel.BorderStyle = C1.Win.C1FlexGrid.Util.BaseControls.BorderStyleEnum.None
        Me._flex_excel.ColumnInfo = "10,1,0,0,0,85,Columns:0{AllowResizing:False;}" & Global.Microsoft.VisualBasic.ChrW(9) & "4{AllowResizing:False;}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me._flex_excel.Dock = System.Windows.Forms.DockStyle.Fill
        Me._flex_excel.ExtendLastCol = True
        Me._flex_excel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me._flex_excel.Location = New System.Drawing.Point(0, 0)
        Me._flex_excel.Margin = New System.Windows.Forms.Padding(2)
        Me._flex_excel.Name = "_flex_excel"
        Me._flex_excel.Rows.DefaultSize = 22
        Me._flex_excel.Size = New System.Drawing.Size(1354, 340)
        Me._flex_excel.StyleInfo = resources.GetString("_flex_excel.StyleInfo")
        Me._flex_excel.TabIndex = 0
        Me._flex_excel.VisualStyle = C1.Win.C1FlexGrid.VisualStyle.Office2007Blue
        '
        'tab_mensajesparaenviar
        '
        Me.tab_mensajesparaenviar.Controls.Add(Me.SplitContainer1)
        Me.tab_mensajesparaenviar.Controls.Add(Me.lblCargados2)
        Me.tab_mensajesparaenviar.Controls.Add(Me.lblIgnorados2)
        Me.tab_mensajesparaenviar.Controls.Add(Me.lblErrores2)
        Me.tab_mensajesparaenviar.Location = New System.Drawing.Point(1, 24)
        Me.tab_mensajesparaenviar.Margin = New System.Windows.Forms.Padding(2)
        Me.tab_mensajesparaenviar.Name = "tab_mensajesparaenviar"
        Me.tab_mensajesparaenviar.Size = New System.Drawing.Size(1362, 366)
        Me.tab_mensajesparaenviar.TabIndex = 2
        Me.tab_mensajesparaenviar.Text = "Vista previa de envío"
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label7)
        Me.SplitContainer1.Panel1.Controls.Add(Me.grid_errores)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.Label8)
        Me.SplitContainer1.Panel2.Controls.Add(Me.grid_mensajesparaenviar)
        Me.SplitContainer1.Size = New System.Drawing.Size(1362, 366)
        Me.SplitContainer1.SplitterDistance = 105
        Me.SplitContainer1.SplitterWidth = 3
        Me.SplitContainer1.TabIndex = 34
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Location = New System.Drawing.Point(2, 1)
        Me.Label7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 13)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Errores:"
        '
        'grid_errores
        '
        Me.grid_errores.ColumnInfo = "10,1,0,0,0,95,Columns:1{Width:817;Caption:""Errores"";Style:""Font:Microsoft Sans S" &
    "erif, 8.25pt;Margins:1, 0, 0, 0;TextEffect:Flat;TextDirection:Normal;Trimming:No" &
    "ne;WordWrap:True;"";}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.grid_errores.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grid_errores.ExtendLastCol = True
        Me.grid_errores.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.grid_errores.ForeColor = System.Drawing.Color.Red
        Me.grid_errores.Location = New System.Drawing.Point(0, 0)
        Me.grid_errores.Margin = New System.Windows.Forms.Padding(2)
        Me.grid_errores.Name = "grid_errores"
        Me.grid_errores.Rows.Count = 100
        Me.grid_errores.Rows.DefaultSize = 22
        Me.grid_errores.Size = New System.Drawing.Size(1362, 105)
        Me.grid_errores.StyleInfo = resources.GetString("grid_errores.StyleInfo")
        Me.grid_errores.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Location = New System.Drawing.Point(2, 0)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 3
        Me.Label8.Text = "Mensajes:"
        '
        'grid_mensajesparaenviar
        '
        Me.grid_mensajesparaenviar.ColumnInfo = "10,1,0,0,0,95,Columns:1{Width:116;Caption:""Fecha"";}" & Global.Microsoft.VisualBasic.ChrW(9) & "2{Width:123;Caption:""Telefono"";}" & Global.Microsoft.VisualBasic.ChrW(9) & "3{Width:1034;Capti" &
    "on:""Mensaje"";}" & Global.Microsoft.VisualBasic.ChrW(9)
        Me.grid_mensajesparaenviar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grid_mensajesparaenviar.ExtendLastCol = True
        Me.grid_mensajesparaenviar.Location = New System.Drawing.Point(0, 0)
        Me.grid_mensajesparaenviar.Margin = New System.Windows.Forms.Padding(2)
        Me.grid_mensajesparaenviar.Name = "grid_mensajesparaenviar"
        Me.grid_mensajesparaenviar.Rows.DefaultSize = 19
        Me.grid_mensajesparaenviar.Size = New System.Drawing.Size(1362, 258)
        Me.grid_mensajesparaenviar.TabIndex = 0
        '
        'lblCargados2
        '
        Me.lblCargados2.AutoSize = True
        Me.lblCargados2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblCargados2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCargados2.Location = New System.Drawing.Point(48, 117)
        Me.lblCargados2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblCargados2.Name = "lblCargados2"
        Me.lblCargados2.Size = New System.Drawing.Size(0, 13)
        Me.lblCargados2.TabIndex = 33
        '
        'lblIgnorados2
        '
        Me.lblIgnorados2.AutoSize = True
        Me.lblIgnorados2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblIgnorados2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIgnorados2.ForeColor = System.Drawing.Color.Red
        Me.lblIgnorados2.Location = New System.Drawing.Point(221, 3)
        Me.lblIgnorados2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblIgnorados2.Name = "lblIgnorados2"
        Me.lblIgnorados2.Size = New System.Drawing.Size(0, 13)
        Me.lblIgnorados2.TabIndex = 25
        '
        'lblErrores2
        '
        Me.lblErrores2.AutoSize = True
        Me.lblErrores2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblErrores2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblErrores2.ForeColor = System.Drawing.Color.Red
        Me.lblErrores2.Location = New System.Drawing.Point(40, 3)
        Me.lblErrores2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblErrores2.Name = "lblErrores2"
        Me.lblErrores2.Size = New System.Drawing.Size(0, 13)
        Me.lblErrores2.TabIndex = 4
        '
        'tabImpServidor
        '
        Me.tabImpServidor.Controls.Add(Me.C1DockingTab3)
        Me.tabImpServidor.Image = My.Resources.Resources.page_package
        Me.tabImpServidor.Location = New System.Drawing.Point(1, 25)
        Me.tabImpServidor.Margin = New System.Windows.Forms.Padding(2)
        Me.tabImpServidor.Name = "tabImpServidor"
        Me.tabImpServidor.Size = New System.Drawing.Size(1364, 391)
        Me.tabImpServidor.TabIndex = 0
        Me.tabImpServidor.TabVisible = False
        Me.tabImpServidor.Text = "Crear sms desde listas"
        '
        'C1DockingTab3
        '
        Me.C1DockingTab3.Controls.Add(Me.conftexto)
        Me.C1DockingTab3.Controls.Add(Me.datoslista)
        Me.C1DockingTab3.Controls.Add(Me.mensajesenviar)
        Me.C1DockingTab3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1DockingTab3.Location = New System.Drawing.Point(0, 0)
        Me.C1DockingTab3.Margin = New System.Windows.Forms.Padding(2)
        Me.C1DockingTab3.Name = "C1DockingTab3"
        Me.C1DockingTab3.SelectedTabBold = True
        Me.C1DockingTab3.Size = New System.Drawing.Size(1364, 391)
        Me.C1DockingTab3.TabIndex = 0
        Me.C1DockingTab3.TabsSpacing = 5
        Me.C1DockingTab3.TabStyle = C1.Win.C1Command.TabStyleEnum.Office2007
        Me.C1DockingTab3.VisualStyle = C1.Win.C1Command.VisualStyle.Office2010Blue
        Me.C1DockingTab3.VisualStyleBase = C1.Win.C1Command.VisualStyle.Office2010Blue
        '
        'conftexto
        '
        Me.conftexto.Location = New System.Drawing.Point(1, 24)
        Me.conftexto.Margin = New System.Windows.Forms.Padding(2)
        Me.conftexto.Name = "conftexto"
        Me.conftexto.Size = New System.Drawing.Size(1362, 366)
        Me.conftexto.TabIndex = 0
        Me.conftexto.Text = "Configurar Texto del mensaje"
        '
        'datoslista
        '
        Me.datoslista.Location = New System.Drawing.Point(1, 24)
        Me.datoslista.Margin = New System.Windows.Forms.Padding(2)
        Me.datoslista.Name = "datoslista"
        Me.datoslista.Size = New System.Drawing.Size(1362, 366)
        Me.datoslista.TabIndex = 1
        Me.datoslista.Text = "Datos de la lista"
        '
        'mensajesenviar
        '
        Me.mensajesenviar.Location = New System.Drawing.Point(1, 24)
        Me.mensajesenviar.Margin = New System.Windows.Forms.Padding(2)
        Me.mensajesenviar.Name = "mensajesenviar"
        Me.mensajesenviar.Size = New System.Drawing.Size(1362, 366)
        Me.mensajesenviar.TabIndex = 2
        Me.mensajesenviar.Text = "Mensajes para enviar"
        '
        'tabPlantillas
        '
        Me.tabPlantillas.Controls.Add(Me.gridPlantillas)
        Me.tabPlantillas.Controls.Add(IdLabel)
        Me.tabPlantillas.Controls.Add(Me.IdTextBox)
        Me.tabPlantillas.Controls.Add(TextoLabel)
        Me.tabPlantillas.Controls.Add(Me.TextoTextBox)
        Me.tabPlantillas.Controls.Add(FechaLabel)
        Me.tabPlantillas.Controls.Add(Me.FechaDateTimePicker)
        Me.tabPlantillas.Controls.Add(TipoLabel)
        Me.tabPlantillas.Controls.Add(Me.TipoTextBox)
        Me.tabPlantillas.Controls.Add(IdusuarioLabel)
        Me.tabPlantillas.Controls.Add(Me.IdusuarioTextBox)
        Me.tabPlantillas.Controls.Add(Me.PlantillasBindingNavigatorConfig)
        Me.tabPlantillas.Controls.Add(Me.Label11)
        Me.tabPlantillas.Controls.Add(Me.lblcaracteresGestPlantillas)
        Me.tabPlantillas.Image = My.Resources.Resources.application_form_edit
        Me.tabPlantillas.Location = New System.Drawing.Point(1, 25)
        Me.tabPlantillas.Margin = New System.Windows.Forms.Padding(2)
        Me.tabPlantillas.Name = "tabPlantillas"
        Me.tabPlantillas.Size = New System.Drawing.Size(1364, 391)
        Me.tabPlantillas.TabIndex = 0
        Me.tabPlantillas.Text = "Editar plantillas"
        '
        'gridPlantillas
        '
        Me.gridPlantillas.AccessibleName = "Table"
        Me.gridPlantillas.AllowFiltering = True
        Me.gridPlantillas.AllowResizingColumns = True
        Me.gridPlantillas.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GridNumericColumn25.AllowEditing = False
        GridNumericColumn25.AllowFiltering = True
        GridNumericColumn25.AllowResizing = True
        GridNumericColumn25.Format = "#"
        GridNumericColumn25.HeaderText = "id"
        GridNumericColumn25.MappingName = "id"
        GridNumericColumn25.ShowHeaderToolTip = True
        GridNumericColumn25.ShowToolTip = True
        GridTextColumn6.AllowFiltering = True
        GridTextColumn6.AllowResizing = True
        GridTextColumn6.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.AllCells
        GridTextColumn6.HeaderText = "Tipo"
        GridTextColumn6.MappingName = "tipo"
        GridTextColumn6.ShowHeaderToolTip = True
        GridTextColumn6.ShowToolTip = True
        GridDateTimeColumn2.AllowFiltering = True
        GridDateTimeColumn2.AllowResizing = True
        GridDateTimeColumn2.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.AllCells
        GridDateTimeColumn2.HeaderText = "Fecha"
        GridDateTimeColumn2.MappingName = "fecha"
        GridDateTimeColumn2.MaxDateTime = New Date(9999, 12, 31, 23, 59, 59, 999)
        GridDateTimeColumn2.ShowHeaderToolTip = True
        GridDateTimeColumn2.ShowToolTip = True
        GridNumericColumn26.AllowFiltering = True
        GridNumericColumn26.AllowResizing = True
        GridNumericColumn26.HeaderText = "idusuario"
        GridNumericColumn26.MappingName = "idusuario"
        GridNumericColumn26.ShowHeaderToolTip = True
        GridNumericColumn26.ShowToolTip = True
        GridNumericColumn26.Visible = False
        GridTextColumn7.AllowFiltering = True
        GridTextColumn7.AllowResizing = True
        GridTextColumn7.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.AllCells
        GridTextColumn7.HeaderText = "Texto de plantilla"
        GridTextColumn7.MappingName = "texto"
        GridTextColumn7.ShowHeaderToolTip = True
        GridTextColumn7.ShowToolTip = True
        Me.gridPlantillas.Columns.Add(GridNumericColumn25)
        Me.gridPlantillas.Columns.Add(GridTextColumn6)
        Me.gridPlantillas.Columns.Add(GridDateTimeColumn2)
        Me.gridPlantillas.Columns.Add(GridNumericColumn26)
        Me.gridPlantillas.Columns.Add(GridTextColumn7)
        Me.gridPlantillas.DataSource = Me.PlantillasBindingSourceConfig
        Me.gridPlantillas.Location = New System.Drawing.Point(8, 110)
        Me.gridPlantillas.Margin = New System.Windows.Forms.Padding(2)
        Me.gridPlantillas.Name = "gridPlantillas"
        Me.gridPlantillas.PreviewRowHeight = 35
        Me.gridPlantillas.ShowHeaderToolTip = True
        Me.gridPlantillas.ShowToolTip = True
        Me.gridPlantillas.Size = New System.Drawing.Size(1690, 375)
        Me.gridPlantillas.TabIndex = 59
        Me.gridPlantillas.Text = "SfDataGrid3"
        '
        'PlantillasBindingSourceConfig
        '
        Me.PlantillasBindingSourceConfig.DataMember = "plantillas"
        Me.PlantillasBindingSourceConfig.DataSource = Me.Ds_configuracion
        '
        'Ds_configuracion
        '
        Me.Ds_configuracion.DataSetName = "ds_configuracion"
        Me.Ds_configuracion.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'IdTextBox
        '
        Me.IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlantillasBindingSourceConfig, "id", True))
        Me.IdTextBox.Enabled = False
        Me.IdTextBox.Location = New System.Drawing.Point(532, 23)
        Me.IdTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.IdTextBox.Name = "IdTextBox"
        Me.IdTextBox.Size = New System.Drawing.Size(42, 20)
        Me.IdTextBox.TabIndex = 50
        '
        'TextoTextBox
        '
        Me.TextoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlantillasBindingSourceConfig, "texto", True))
        Me.TextoTextBox.Location = New System.Drawing.Point(19, 48)
        Me.TextoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TextoTextBox.Multiline = True
        Me.TextoTextBox.Name = "TextoTextBox"
        Me.TextoTextBox.Size = New System.Drawing.Size(554, 38)
        Me.TextoTextBox.TabIndex = 52
        '
        'FechaDateTimePicker
        '
        Me.FechaDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.PlantillasBindingSourceConfig, "fecha", True))
        Me.FechaDateTimePicker.Location = New System.Drawing.Point(634, 27)
        Me.FechaDateTimePicker.Margin = New System.Windows.Forms.Padding(2)
        Me.FechaDateTimePicker.Name = "FechaDateTimePicker"
        Me.FechaDateTimePicker.Size = New System.Drawing.Size(151, 20)
        Me.FechaDateTimePicker.TabIndex = 54
        Me.FechaDateTimePicker.Visible = False
        '
        'TipoTextBox
        '
        Me.TipoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlantillasBindingSourceConfig, "tipo", True))
        Me.TipoTextBox.Location = New System.Drawing.Point(634, 48)
        Me.TipoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TipoTextBox.Name = "TipoTextBox"
        Me.TipoTextBox.Size = New System.Drawing.Size(151, 20)
        Me.TipoTextBox.TabIndex = 56
        Me.TipoTextBox.Text = "Excel"
        Me.TipoTextBox.Visible = False
        '
        'IdusuarioTextBox
        '
        Me.IdusuarioTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PlantillasBindingSourceConfig, "idusuario", True))
        Me.IdusuarioTextBox.Location = New System.Drawing.Point(634, 69)
        Me.IdusuarioTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.IdusuarioTextBox.Name = "IdusuarioTextBox"
        Me.IdusuarioTextBox.Size = New System.Drawing.Size(151, 20)
        Me.IdusuarioTextBox.TabIndex = 58
        Me.IdusuarioTextBox.Visible = False
        '
        'PlantillasBindingNavigatorConfig
        '
        Me.PlantillasBindingNavigatorConfig.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.PlantillasBindingNavigatorConfig.BindingSource = Me.PlantillasBindingSourceConfig
        Me.PlantillasBindingNavigatorConfig.CountItem = Me.BindingNavigatorCountItem
        Me.PlantillasBindingNavigatorConfig.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.PlantillasBindingNavigatorConfig.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.PlantillasBindingNavigatorConfig.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.btnGuardarPlantillas})
        Me.PlantillasBindingNavigatorConfig.Location = New System.Drawing.Point(0, 0)
        Me.PlantillasBindingNavigatorConfig.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.PlantillasBindingNavigatorConfig.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.PlantillasBindingNavigatorConfig.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.PlantillasBindingNavigatorConfig.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.PlantillasBindingNavigatorConfig.Name = "PlantillasBindingNavigatorConfig"
        Me.PlantillasBindingNavigatorConfig.PositionItem = Me.BindingNavigatorPositionItem
        Me.PlantillasBindingNavigatorConfig.Size = New System.Drawing.Size(1364, 27)
        Me.PlantillasBindingNavigatorConfig.TabIndex = 49
        Me.PlantillasBindingNavigatorConfig.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorAddNewItem.Text = "Agregar nuevo"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorDeleteItem.Text = "Eliminar"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveFirstItem.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMovePreviousItem.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(38, 25)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Posición actual"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveNextItem.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveLastItem.Text = "Mover último"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 27)
        '
        'btnGuardarPlantillas
        '
        Me.btnGuardarPlantillas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGuardarPlantillas.Image = My.Resources.Resources.disk
        Me.btnGuardarPlantillas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGuardarPlantillas.Name = "btnGuardarPlantillas"
        Me.btnGuardarPlantillas.Size = New System.Drawing.Size(24, 24)
        Me.btnGuardarPlantillas.Text = "ToolStripButton1"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.Gray
        Me.Label11.Location = New System.Drawing.Point(290, 88)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(189, 13)
        Me.Label11.TabIndex = 38
        Me.Label11.Text = "caracteres restantes aproximadamente"
        '
        'lblcaracteresGestPlantillas
        '
        Me.lblcaracteresGestPlantillas.AutoSize = True
        Me.lblcaracteresGestPlantillas.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblcaracteresGestPlantillas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblcaracteresGestPlantillas.Location = New System.Drawing.Point(265, 88)
        Me.lblcaracteresGestPlantillas.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblcaracteresGestPlantillas.Name = "lblcaracteresGestPlantillas"
        Me.lblcaracteresGestPlantillas.Size = New System.Drawing.Size(25, 13)
        Me.lblcaracteresGestPlantillas.TabIndex = 36
        Me.lblcaracteresGestPlantillas.Text = "150"
        '
        'tabListas
        '
        Me.tabListas.Controls.Add(Me.C1SplitContainer1)
        Me.tabListas.Image = My.Resources.Resources.text_list_bullets
        Me.tabListas.Location = New System.Drawing.Point(1, 25)
        Me.tabListas.Margin = New System.Windows.Forms.Padding(2)
        Me.tabListas.Name = "tabListas"
        Me.tabListas.Size = New System.Drawing.Size(1364, 391)
        Me.tabListas.TabIndex = 5
        Me.tabListas.TabVisible = False
        Me.tabListas.Text = "Listas"
        Me.tabListas.Visible = False
        '
        'C1SplitContainer1
        '
        Me.C1SplitContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(233, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.C1SplitContainer1.CollapsingAreaColor = System.Drawing.Color.FromArgb(CType(CType(248, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.C1SplitContainer1.CollapsingCueColor = System.Drawing.Color.FromArgb(CType(CType(160, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(168, Byte), Integer))
        Me.C1SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.C1SplitContainer1.FixedLineColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.C1SplitContainer1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(59, Byte), Integer))
        Me.C1SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.C1SplitContainer1.Margin = New System.Windows.Forms.Padding(2)
        Me.C1SplitContainer1.Name = "C1SplitContainer1"
        Me.C1SplitContainer1.Panels.Add(Me.C1SplitterPanel1)
        Me.C1SplitContainer1.Panels.Add(Me.C1SplitterPanel2)
        Me.C1SplitContainer1.Size = New System.Drawing.Size(1364, 391)
        Me.C1SplitContainer1.SplitterColor = System.Drawing.Color.FromArgb(CType(CType(191, Byte), Integer), CType(CType(195, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.C1SplitContainer1.TabIndex = 12
        Me.C1SplitContainer1.ToolTipGradient = C1.Win.C1SplitContainer.ToolTipGradient.Office2007
        Me.C1SplitContainer1.UseParentVisualStyle = False
        '
        'C1SplitterPanel1
        '
        Me.C1SplitterPanel1.Controls.Add(Me.Label12)
        Me.C1SplitterPanel1.Controls.Add(Me.C1FlexGrid4)
        Me.C1SplitterPanel1.Controls.Add(Me.NavigatorListas)
        Me.C1SplitterPanel1.Controls.Add(Me.TipoTextBox1)
        Me.C1SplitterPanel1.Controls.Add(TipoLabel1)
        Me.C1SplitterPanel1.Controls.Add(IdLabel1)
        Me.C1SplitterPanel1.Controls.Add(Me.IdusuarioTextBox1)
        Me.C1SplitterPanel1.Controls.Add(Me.txtIdLista)
        Me.C1SplitterPanel1.Controls.Add(Me.NombreTextBox)
        Me.C1SplitterPanel1.Controls.Add(NombreLabel)
        Me.C1SplitterPanel1.Controls.Add(Me.GroupBox4)
        Me.C1SplitterPanel1.Dock = C1.Win.C1SplitContainer.PanelDockStyle.Left
        Me.C1SplitterPanel1.Height = 432
        Me.C1SplitterPanel1.Location = New System.Drawing.Point(0, 17)
        Me.C1SplitterPanel1.Name = "C1SplitterPanel1"
        Me.C1SplitterPanel1.Size = New System.Drawing.Size(679, 411)
        Me.C1SplitterPanel1.SizeRatio = 49.84
        Me.C1SplitterPanel1.TabIndex = 0
        Me.C1SplitterPanel1.Text = "Listas"
        Me.C1SplitterPanel1.Width = 679
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.LightGray
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Blue
        Me.Label12.Location = New System.Drawing.Point(7, 102)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(221, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Haga clic sobre una lista para ver los números"
        '
        'C1FlexGrid4
        '
        Me.C1FlexGrid4.AllowEditing = False
        Me.C1FlexGrid4.AllowFiltering = True
        Me.C1FlexGrid4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.C1FlexGrid4.ColumnInfo = resources.GetString("C1FlexGrid4.ColumnInfo")
        Me.C1FlexGrid4.DataSource = Me.ListasBindingSource
        Me.C1FlexGrid4.Location = New System.Drawing.Point(8, 119)
        Me.C1FlexGrid4.Margin = New System.Windows.Forms.Padding(2)
        Me.C1FlexGrid4.Name = "C1FlexGrid4"
        Me.C1FlexGrid4.Rows.Count = 1
        Me.C1FlexGrid4.Rows.DefaultSize = 21
        Me.C1FlexGrid4.Size = New System.Drawing.Size(669, 384)
        Me.C1FlexGrid4.TabIndex = 11
        Me.C1SuperTooltip1.SetToolTip(Me.C1FlexGrid4, "Fecha de último cambio en la lista")
        '
        'ListasBindingSource
        '
        Me.ListasBindingSource.DataMember = "listas"
        Me.ListasBindingSource.DataSource = Me.ds_plantillas
        '
        'NavigatorListas
        '
        Me.NavigatorListas.AddNewItem = Me.btnNuevaLista
        Me.NavigatorListas.BindingSource = Me.ListasBindingSource
        Me.NavigatorListas.CountItem = Me.BindingNavigatorCountItem1
        Me.NavigatorListas.DeleteItem = Me.btnEliminarLista
        Me.NavigatorListas.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.NavigatorListas.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem1, Me.BindingNavigatorMovePreviousItem1, Me.BindingNavigatorSeparator3, Me.BindingNavigatorPositionItem1, Me.BindingNavigatorCountItem1, Me.BindingNavigatorSeparator4, Me.BindingNavigatorMoveNextItem1, Me.BindingNavigatorMoveLastItem1, Me.BindingNavigatorSeparator5, Me.btnNuevaLista, Me.btnEliminarLista, Me.btnGuardarListas})
        Me.NavigatorListas.Location = New System.Drawing.Point(0, 0)
        Me.NavigatorListas.MoveFirstItem = Me.BindingNavigatorMoveFirstItem1
        Me.NavigatorListas.MoveLastItem = Me.BindingNavigatorMoveLastItem1
        Me.NavigatorListas.MoveNextItem = Me.BindingNavigatorMoveNextItem1
        Me.NavigatorListas.MovePreviousItem = Me.BindingNavigatorMovePreviousItem1
        Me.NavigatorListas.Name = "NavigatorListas"
        Me.NavigatorListas.PositionItem = Me.BindingNavigatorPositionItem1
        Me.NavigatorListas.Size = New System.Drawing.Size(679, 27)
        Me.NavigatorListas.TabIndex = 10
        Me.NavigatorListas.Text = "BindingNavigator2"
        '
        'btnNuevaLista
        '
        Me.btnNuevaLista.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNuevaLista.Image = CType(resources.GetObject("btnNuevaLista.Image"), System.Drawing.Image)
        Me.btnNuevaLista.Name = "btnNuevaLista"
        Me.btnNuevaLista.RightToLeftAutoMirrorImage = True
        Me.btnNuevaLista.Size = New System.Drawing.Size(24, 24)
        Me.btnNuevaLista.Text = "Agregar nuevo"
        '
        'BindingNavigatorCountItem1
        '
        Me.BindingNavigatorCountItem1.Name = "BindingNavigatorCountItem1"
        Me.BindingNavigatorCountItem1.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem1.Text = "de {0}"
        Me.BindingNavigatorCountItem1.ToolTipText = "Número total de elementos"
        '
        'btnEliminarLista
        '
        Me.btnEliminarLista.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEliminarLista.Image = CType(resources.GetObject("btnEliminarLista.Image"), System.Drawing.Image)
        Me.btnEliminarLista.Name = "btnEliminarLista"
        Me.btnEliminarLista.RightToLeftAutoMirrorImage = True
        Me.btnEliminarLista.Size = New System.Drawing.Size(24, 24)
        Me.btnEliminarLista.Text = "Eliminar"
        '
        'BindingNavigatorMoveFirstItem1
        '
        Me.BindingNavigatorMoveFirstItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem1.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem1.Name = "BindingNavigatorMoveFirstItem1"
        Me.BindingNavigatorMoveFirstItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem1.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveFirstItem1.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem1
        '
        Me.BindingNavigatorMovePreviousItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem1.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem1.Name = "BindingNavigatorMovePreviousItem1"
        Me.BindingNavigatorMovePreviousItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem1.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMovePreviousItem1.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator3
        '
        Me.BindingNavigatorSeparator3.Name = "BindingNavigatorSeparator3"
        Me.BindingNavigatorSeparator3.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem1
        '
        Me.BindingNavigatorPositionItem1.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem1.AutoSize = False
        Me.BindingNavigatorPositionItem1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.BindingNavigatorPositionItem1.Name = "BindingNavigatorPositionItem1"
        Me.BindingNavigatorPositionItem1.Size = New System.Drawing.Size(38, 25)
        Me.BindingNavigatorPositionItem1.Text = "0"
        Me.BindingNavigatorPositionItem1.ToolTipText = "Posición actual"
        '
        'BindingNavigatorSeparator4
        '
        Me.BindingNavigatorSeparator4.Name = "BindingNavigatorSeparator4"
        Me.BindingNavigatorSeparator4.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem1
        '
        Me.BindingNavigatorMoveNextItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem1.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem1.Name = "BindingNavigatorMoveNextItem1"
        Me.BindingNavigatorMoveNextItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem1.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveNextItem1.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem1
        '
        Me.BindingNavigatorMoveLastItem1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem1.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem1.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem1.Name = "BindingNavigatorMoveLastItem1"
        Me.BindingNavigatorMoveLastItem1.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem1.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveLastItem1.Text = "Mover último"
        '
        'BindingNavigatorSeparator5
        '
        Me.BindingNavigatorSeparator5.Name = "BindingNavigatorSeparator5"
        Me.BindingNavigatorSeparator5.Size = New System.Drawing.Size(6, 27)
        '
        'btnGuardarListas
        '
        Me.btnGuardarListas.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGuardarListas.Image = My.Resources.Resources.disk
        Me.btnGuardarListas.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGuardarListas.Name = "btnGuardarListas"
        Me.btnGuardarListas.Size = New System.Drawing.Size(24, 24)
        Me.btnGuardarListas.Text = "ToolStripButton1"
        Me.btnGuardarListas.ToolTipText = "Guardar"
        '
        'TipoTextBox1
        '
        Me.TipoTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListasBindingSource, "tipo", True))
        Me.TipoTextBox1.Location = New System.Drawing.Point(67, 76)
        Me.TipoTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TipoTextBox1.Name = "TipoTextBox1"
        Me.TipoTextBox1.Size = New System.Drawing.Size(151, 20)
        Me.TipoTextBox1.TabIndex = 9
        '
        'IdusuarioTextBox1
        '
        Me.IdusuarioTextBox1.BackColor = System.Drawing.SystemColors.Menu
        Me.IdusuarioTextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListasBindingSource, "idusuario", True))
        Me.IdusuarioTextBox1.Enabled = False
        Me.IdusuarioTextBox1.Location = New System.Drawing.Point(92, 28)
        Me.IdusuarioTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.IdusuarioTextBox1.Name = "IdusuarioTextBox1"
        Me.IdusuarioTextBox1.Size = New System.Drawing.Size(29, 20)
        Me.IdusuarioTextBox1.TabIndex = 5
        '
        'txtIdLista
        '
        Me.txtIdLista.BackColor = System.Drawing.SystemColors.Menu
        Me.txtIdLista.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListasBindingSource, "id", True))
        Me.txtIdLista.Enabled = False
        Me.txtIdLista.Location = New System.Drawing.Point(67, 28)
        Me.txtIdLista.Margin = New System.Windows.Forms.Padding(2)
        Me.txtIdLista.Name = "txtIdLista"
        Me.txtIdLista.Size = New System.Drawing.Size(24, 20)
        Me.txtIdLista.TabIndex = 1
        '
        'NombreTextBox
        '
        Me.NombreTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListasBindingSource, "nombre", True))
        Me.NombreTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreTextBox.Location = New System.Drawing.Point(67, 51)
        Me.NombreTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.NombreTextBox.Name = "NombreTextBox"
        Me.NombreTextBox.Size = New System.Drawing.Size(151, 23)
        Me.NombreTextBox.TabIndex = 3
        '
        'GroupBox4
        '
        Me.GroupBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.lblUltimaCarga)
        Me.GroupBox4.Controls.Add(Me.lblContNumeros)
        Me.GroupBox4.Location = New System.Drawing.Point(461, 28)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(202, 69)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Resumen de la lista"
        '
        'lblUltimaCarga
        '
        Me.lblUltimaCarga.AutoSize = True
        Me.lblUltimaCarga.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUltimaCarga.ForeColor = System.Drawing.Color.Blue
        Me.lblUltimaCarga.Location = New System.Drawing.Point(4, 31)
        Me.lblUltimaCarga.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblUltimaCarga.Name = "lblUltimaCarga"
        Me.lblUltimaCarga.Size = New System.Drawing.Size(70, 13)
        Me.lblUltimaCarga.TabIndex = 1
        Me.lblUltimaCarga.Text = "Ultima Carga:"
        '
        'lblContNumeros
        '
        Me.lblContNumeros.AutoSize = True
        Me.lblContNumeros.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.8!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContNumeros.ForeColor = System.Drawing.Color.Blue
        Me.lblContNumeros.Location = New System.Drawing.Point(3, 15)
        Me.lblContNumeros.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.lblContNumeros.Name = "lblContNumeros"
        Me.lblContNumeros.Size = New System.Drawing.Size(79, 13)
        Me.lblContNumeros.TabIndex = 0
        Me.lblContNumeros.Text = "Total Numeros:"
        '
        'C1SplitterPanel2
        '
        Me.C1SplitterPanel2.Controls.Add(Me.GroupBox3)
        Me.C1SplitterPanel2.Controls.Add(Me.NavigatorListasNumeros)
        Me.C1SplitterPanel2.Controls.Add(Me.C1FlexGrid5)
        Me.C1SplitterPanel2.Controls.Add(IdLabel2)
        Me.C1SplitterPanel2.Controls.Add(Me.IdTextBox2)
        Me.C1SplitterPanel2.Controls.Add(Me.IdlistaTextBox)
        Me.C1SplitterPanel2.Controls.Add(TelefonoLabel)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Dim GridNumericColumn1 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridTextColumn1 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridTextColumn2 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridNumericColumn2 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridTextColumn3 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridDateTimeColumn1 As Syncfusion.WinForms.DataGrid.GridDateTimeColumn = New Syncfusion.WinForms.DataGrid.GridDateTimeColumn()
        Dim GridDateTimeColumn2 As Syncfusion.WinForms.DataGrid.GridDateTimeColumn = New Syncfusion.WinForms.DataGrid.GridDateTimeColumn()
        Dim GridDateTimeColumn3 As Syncfusion.WinForms.DataGrid.GridDateTimeColumn = New Syncfusion.WinForms.DataGrid.GridDateTimeColumn()
        Dim GridDateTimeColumn4 As Syncfusion.WinForms.DataGrid.GridDateTimeColumn = New Syncfusion.WinForms.DataGrid.GridDateTimeColumn()
        Dim GridTextColumn4 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridTextColumn5 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridTextColumn6 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridTextColumn7 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridTextColumn8 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridCheckBoxColumn1 As Syncfusion.WinForms.DataGrid.GridCheckBoxColumn = New Syncfusion.WinForms.DataGrid.GridCheckBoxColumn()
        Dim GridNumericColumn3 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridTextColumn9 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridTextColumn10 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridNumericColumn4 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridTextColumn11 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridDateTimeColumn5 As Syncfusion.WinForms.DataGrid.GridDateTimeColumn = New Syncfusion.WinForms.DataGrid.GridDateTimeColumn()
        Dim GridTextColumn12 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridTextColumn13 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridTextColumn14 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridNumericColumn5 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridDateTimeColumn6 As Syncfusion.WinForms.DataGrid.GridDateTimeColumn = New Syncfusion.WinForms.DataGrid.GridDateTimeColumn()
        Dim GridDateTimeColumn7 As Syncfusion.WinForms.DataGrid.GridDateTimeColumn = New Syncfusion.WinForms.DataGrid.GridDateTimeColumn()
        Dim GridTextColumn15 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        Dim GridNumericColumn6 As Syncfusion.WinForms.DataGrid.GridNumericColumn = New Syncfusion.WinForms.DataGrid.GridNumericColumn()
        Dim GridTextColumn16 As Syncfusion.WinForms.DataGrid.GridTextColumn = New Syncfusion.WinForms.DataGrid.GridTextColumn()
        C1SplitterPanel2.Controls.Add(Me.TelefonoTextBox)
        Me.C1SplitterPanel2.Height = 432
        Me.C1SplitterPanel2.Location = New System.Drawing.Point(682, 17)
        Me.C1SplitterPanel2.Name = "C1SplitterPanel2"
        Me.C1SplitterPanel2.Size = New System.Drawing.Size(682, 411)
        Me.C1SplitterPanel2.TabIndex = 1
        Me.C1SplitterPanel2.Text = "Numeros"
        'GroupBox3
        '
        Me.GroupBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.Controls.Add(Me.btnVaciarLista)
        Me.GroupBox3.Controls.Add(Me.btnEliminarDuplicados)
        Me.GroupBox3.Location = New System.Drawing.Point(524, 28)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox3.Size = New System.Drawing.Size(150, 73)
        Me.GroupBox3.TabIndex = 8
        Me.GroupBox3.TabStop = false
        Me.GroupBox3.Text = "Utilitarios"
        '
        'btnVaciarLista
        '
        Me.btnVaciarLista.Location = New System.Drawing.Point(76, 20)
        Me.btnVaciarLista.Margin = New System.Windows.Forms.Padding(2)
        Me.btnVaciarLista.Name = "btnVaciarLista"
        Me.btnVaciarLista.Size = New System.Drawing.Size(56, 43)
        Me.btnVaciarLista.TabIndex = 1
        Me.btnVaciarLista.Text = "Vaciar Lista"
        Me.btnVaciarLista.UseVisualStyleBackColor = true
        '
        'btnEliminarDuplicados
        '
        Me.btnEliminarDuplicados.Location = New System.Drawing.Point(4, 20)
        Me.btnEliminarDuplicados.Margin = New System.Windows.Forms.Padding(2)
        Me.btnEliminarDuplicados.Name = "btnEliminarDuplicados"
        Me.btnEliminarDuplicados.Size = New System.Drawing.Size(68, 43)
        Me.btnEliminarDuplicados.TabIndex = 0
        Me.btnEliminarDuplicados.Text = "Eliminar duplicados"
        Me.btnEliminarDuplicados.UseVisualStyleBackColor = true
        '
        'NavigatorListasNumeros
        '
        Me.NavigatorListasNumeros.AddNewItem = Me.btnNuevoListasNumeros1
        Me.NavigatorListasNumeros.BindingSource = Me.ListanumerosBindingSource
        Me.NavigatorListasNumeros.CountItem = Me.BindingNavigatorCountItem3
        Me.NavigatorListasNumeros.DeleteItem = Me.btnEliminarListasNumeros1
        Me.NavigatorListasNumeros.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.NavigatorListasNumeros.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem3, Me.BindingNavigatorMovePreviousItem3, Me.BindingNavigatorSeparator9, Me.BindingNavigatorPositionItem3, Me.BindingNavigatorCountItem3, Me.BindingNavigatorSeparator10, Me.BindingNavigatorMoveNextItem3, Me.BindingNavigatorMoveLastItem3, Me.BindingNavigatorSeparator11, Me.btnNuevoListasNumeros1, Me.btnEliminarListasNumeros1, Me.btnGuardarListasNumeros1})
        Me.NavigatorListasNumeros.Location = New System.Drawing.Point(0, 0)
        Me.NavigatorListasNumeros.MoveFirstItem = Me.BindingNavigatorMoveFirstItem3
        Me.NavigatorListasNumeros.MoveLastItem = Me.BindingNavigatorMoveLastItem3
        Me.NavigatorListasNumeros.MoveNextItem = Me.BindingNavigatorMoveNextItem3
        Me.NavigatorListasNumeros.MovePreviousItem = Me.BindingNavigatorMovePreviousItem3
        Me.NavigatorListasNumeros.Name = "NavigatorListasNumeros"
        Me.NavigatorListasNumeros.PositionItem = Me.BindingNavigatorPositionItem3
        Me.NavigatorListasNumeros.Size = New System.Drawing.Size(682, 27)
        Me.NavigatorListasNumeros.TabIndex = 7
        Me.NavigatorListasNumeros.Text = "BindingNavigator4"
        '
        'btnNuevoListasNumeros1
        '
        Me.btnNuevoListasNumeros1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNuevoListasNumeros1.Image = CType(resources.GetObject("btnNuevoListasNumeros1.Image"),System.Drawing.Image)
        Me.btnNuevoListasNumeros1.Name = "btnNuevoListasNumeros1"
        Me.btnNuevoListasNumeros1.RightToLeftAutoMirrorImage = true
        Me.btnNuevoListasNumeros1.Size = New System.Drawing.Size(24, 24)
        Me.btnNuevoListasNumeros1.Text = "Agregar nuevo"
        '
        'ListanumerosBindingSource
        '
        Me.ListanumerosBindingSource.DataMember = "lista_numeros"
        Me.ListanumerosBindingSource.DataSource = Me.ds_plantillas
        '
        'BindingNavigatorCountItem3
        '
        Me.BindingNavigatorCountItem3.Name = "BindingNavigatorCountItem3"
        Me.BindingNavigatorCountItem3.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem3.Text = "de {0}"
        Me.BindingNavigatorCountItem3.ToolTipText = "Número total de elementos"
        '
        'btnEliminarListasNumeros1
        '
        Me.btnEliminarListasNumeros1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEliminarListasNumeros1.Image = CType(resources.GetObject("btnEliminarListasNumeros1.Image"),System.Drawing.Image)
        Me.btnEliminarListasNumeros1.Name = "btnEliminarListasNumeros1"
        Me.btnEliminarListasNumeros1.RightToLeftAutoMirrorImage = true
        Me.btnEliminarListasNumeros1.Size = New System.Drawing.Size(24, 24)
        Me.btnEliminarListasNumeros1.Text = "Eliminar"
        '
        'BindingNavigatorMoveFirstItem3
        '
        Me.BindingNavigatorMoveFirstItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem3.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem3.Image"),System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem3.Name = "BindingNavigatorMoveFirstItem3"
        Me.BindingNavigatorMoveFirstItem3.RightToLeftAutoMirrorImage = true
        Me.BindingNavigatorMoveFirstItem3.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveFirstItem3.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem3
        '
        Me.BindingNavigatorMovePreviousItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem3.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem3.Image"),System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem3.Name = "BindingNavigatorMovePreviousItem3"
        Me.BindingNavigatorMovePreviousItem3.RightToLeftAutoMirrorImage = true
        Me.BindingNavigatorMovePreviousItem3.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMovePreviousItem3.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator9
        '
        Me.BindingNavigatorSeparator9.Name = "BindingNavigatorSeparator9"
        Me.BindingNavigatorSeparator9.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem3
        '
        Me.BindingNavigatorPositionItem3.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem3.AutoSize = false
        Me.BindingNavigatorPositionItem3.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.BindingNavigatorPositionItem3.Name = "BindingNavigatorPositionItem3"
        Me.BindingNavigatorPositionItem3.Size = New System.Drawing.Size(38, 25)
        Me.BindingNavigatorPositionItem3.Text = "0"
        Me.BindingNavigatorPositionItem3.ToolTipText = "Posición actual"
        '
        'BindingNavigatorSeparator10
        '
        Me.BindingNavigatorSeparator10.Name = "BindingNavigatorSeparator10"
        Me.BindingNavigatorSeparator10.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem3
        '
        Me.BindingNavigatorMoveNextItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem3.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem3.Image"),System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem3.Name = "BindingNavigatorMoveNextItem3"
        Me.BindingNavigatorMoveNextItem3.RightToLeftAutoMirrorImage = true
        Me.BindingNavigatorMoveNextItem3.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveNextItem3.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem3
        '
        Me.BindingNavigatorMoveLastItem3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem3.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem3.Image"),System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem3.Name = "BindingNavigatorMoveLastItem3"
        Me.BindingNavigatorMoveLastItem3.RightToLeftAutoMirrorImage = true
        Me.BindingNavigatorMoveLastItem3.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveLastItem3.Text = "Mover último"
        '
        'BindingNavigatorSeparator11
        '
        Me.BindingNavigatorSeparator11.Name = "BindingNavigatorSeparator11"
        Me.BindingNavigatorSeparator11.Size = New System.Drawing.Size(6, 27)
        '
        'btnGuardarListasNumeros1
        '
        Me.btnGuardarListasNumeros1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGuardarListasNumeros1.Image = My.Resources.Resources.disk
        Me.btnGuardarListasNumeros1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGuardarListasNumeros1.Name = "btnGuardarListasNumeros1"
        Me.btnGuardarListasNumeros1.Size = New System.Drawing.Size(24, 24)
        Me.btnGuardarListasNumeros1.Text = "ToolStripButton1"
        '
        'C1FlexGrid5
        '
        Me.C1FlexGrid5.AllowEditing = false
        Me.C1FlexGrid5.AllowFiltering = true
        Me.C1FlexGrid5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
        Me.C1FlexGrid5.ColumnInfo = resources.GetString("C1FlexGrid5.ColumnInfo")
        Me.C1FlexGrid5.DataSource = Me.ListanumerosBindingSource
        Me.C1FlexGrid5.Location = New System.Drawing.Point(2, 119)
        Me.C1FlexGrid5.Margin = New System.Windows.Forms.Padding(2)
        Me.C1FlexGrid5.Name = "C1FlexGrid5"
        Me.C1FlexGrid5.Rows.Count = 1
        Me.C1FlexGrid5.Rows.DefaultSize = 21
        Me.C1FlexGrid5.Size = New System.Drawing.Size(586, 376)
        Me.C1FlexGrid5.TabIndex = 6
        '
        'IdTextBox2
        '
        Me.IdTextBox2.BackColor = System.Drawing.SystemColors.Menu
        Me.IdTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListanumerosBindingSource, "id", true))
        Me.IdTextBox2.Location = New System.Drawing.Point(37, 28)
        Me.IdTextBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.IdTextBox2.Name = "IdTextBox2"
        Me.IdTextBox2.Size = New System.Drawing.Size(46, 20)
        Me.IdTextBox2.TabIndex = 1
        '
        'IdlistaTextBox
        '
        Me.IdlistaTextBox.BackColor = System.Drawing.SystemColors.Menu
        Me.IdlistaTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListanumerosBindingSource, "idlista", true))
        Me.IdlistaTextBox.Location = New System.Drawing.Point(83, 29)
        Me.IdlistaTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.IdlistaTextBox.Name = "IdlistaTextBox"
        Me.IdlistaTextBox.Size = New System.Drawing.Size(38, 20)
        Me.IdlistaTextBox.TabIndex = 3
        '
        'TelefonoTextBox
        '
        Me.TelefonoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ListanumerosBindingSource, "telefono", true))
        Me.TelefonoTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TelefonoTextBox.Location = New System.Drawing.Point(66, 50)
        Me.TelefonoTextBox.Margin = New System.Windows.Forms.Padding(2)
        Me.TelefonoTextBox.Name = "TelefonoTextBox"
        Me.TelefonoTextBox.Size = New System.Drawing.Size(151, 21)
        Me.TelefonoTextBox.TabIndex = 5
        '
        'tabMensajesEnviados
        '
        tabMensajesEnviados.Controls.Add(Me.gridEnviando)
        tabMensajesEnviados.Image = My.Resources.Resources.email_go
        tabMensajesEnviados.Location = New System.Drawing.Point(1, 25)
        tabMensajesEnviados.Margin = New System.Windows.Forms.Padding(2)
        tabMensajesEnviados.Name = "tabMensajesEnviados"
        tabMensajesEnviados.Size = New System.Drawing.Size(1364, 391)
        tabMensajesEnviados.TabIndex = 0
        tabMensajesEnviados.Text = "Enviados"
        '
        'gridEnviando
        '
        Me.gridEnviando.AccessibleName = "Table"
        Me.gridEnviando.AllowFiltering = true
        Me.gridEnviando.AllowResizingColumns = true
        Me.gridEnviando.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.LastColumnFill
        GridNumericColumn1.AllowEditing = false
        GridNumericColumn1.AllowFiltering = true
        GridNumericColumn1.AllowResizing = true
        GridNumericColumn1.Format = "#"
        GridNumericColumn1.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridNumericColumn1.HeaderText = "Id"
        GridNumericColumn1.MappingName = "id"
        GridNumericColumn1.ShowHeaderToolTip = true
        GridNumericColumn1.ShowToolTip = true
        GridTextColumn1.AllowFiltering = true
        GridTextColumn1.AllowResizing = true
        GridTextColumn1.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridTextColumn1.HeaderText = "Estado"
        GridTextColumn1.MappingName = "status"
        GridTextColumn1.ShowHeaderToolTip = true
        GridTextColumn1.ShowToolTip = true
        GridTextColumn2.AllowFiltering = true
        GridTextColumn2.AllowResizing = true
        GridTextColumn2.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridTextColumn2.HeaderText = "Telefono"
        GridTextColumn2.MappingName = "recepient"
        GridTextColumn2.ShowHeaderToolTip = true
        GridTextColumn2.ShowToolTip = true
        GridNumericColumn2.AllowFiltering = true
        GridNumericColumn2.AllowResizing = true
        GridNumericColumn2.Format = "#"
        GridNumericColumn2.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridNumericColumn2.HeaderText = "IdCarga"
        GridNumericColumn2.MappingName = "idcarga"
        GridNumericColumn2.ShowHeaderToolTip = true
        GridNumericColumn2.ShowToolTip = true
        GridTextColumn3.AllowFiltering = true
        GridTextColumn3.AllowResizing = true
        GridTextColumn3.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.AllCells
        GridTextColumn3.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridTextColumn3.HeaderText = "Tipo"
        GridTextColumn3.MappingName = "type"
        GridTextColumn3.ShowHeaderToolTip = true
        GridTextColumn3.ShowToolTip = true
        GridDateTimeColumn1.AllowFiltering = true
        GridDateTimeColumn1.AllowResizing = true
        GridDateTimeColumn1.Format = "dd/MM/yyyy"
        GridDateTimeColumn1.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridDateTimeColumn1.HeaderText = "Enviar el"
        GridDateTimeColumn1.MappingName = "scheduled"
        GridDateTimeColumn1.MaxDateTime = New Date(9999, 12, 31, 23, 59, 59, 999)
        GridDateTimeColumn1.ShowHeaderToolTip = true
        GridDateTimeColumn1.ShowToolTip = true
        GridDateTimeColumn2.AllowFiltering = true
        GridDateTimeColumn2.AllowResizing = true
        GridDateTimeColumn2.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridDateTimeColumn2.HeaderText = "Enviado"
        GridDateTimeColumn2.MappingName = "sent"
        GridDateTimeColumn2.MaxDateTime = New Date(9999, 12, 31, 23, 59, 59, 999)
        GridDateTimeColumn2.ShowHeaderToolTip = true
        GridDateTimeColumn2.ShowToolTip = true
        GridDateTimeColumn3.AllowFiltering = true
        GridDateTimeColumn3.AllowResizing = true
        GridDateTimeColumn3.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridDateTimeColumn3.HeaderText = "Recibido"
        GridDateTimeColumn3.MappingName = "received"
        GridDateTimeColumn3.MaxDateTime = New Date(9999, 12, 31, 23, 59, 59, 999)
        GridDateTimeColumn3.ShowHeaderToolTip = true
        GridDateTimeColumn3.ShowToolTip = true
        GridDateTimeColumn4.AllowFiltering = true
        GridDateTimeColumn4.AllowResizing = true
        GridDateTimeColumn4.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridDateTimeColumn4.HeaderText = "Actualizado"
        GridDateTimeColumn4.MappingName = "lastupdate"
        GridDateTimeColumn4.MaxDateTime = New Date(9999, 12, 31, 23, 59, 59, 999)
        GridDateTimeColumn4.ShowHeaderToolTip = true
        GridDateTimeColumn4.ShowToolTip = true
        GridTextColumn4.AllowFiltering = true
        GridTextColumn4.AllowResizing = true
        GridTextColumn4.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridTextColumn4.HeaderText = "Resultado"
        GridTextColumn4.MappingName = "result"
        GridTextColumn4.ShowHeaderToolTip = true
        GridTextColumn4.ShowToolTip = true
        GridTextColumn5.AllowFiltering = true
        GridTextColumn5.AllowResizing = true
        GridTextColumn5.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridTextColumn5.HeaderText = "Mensaje"
        GridTextColumn5.MappingName = "body"
        GridTextColumn5.ShowHeaderToolTip = true
        GridTextColumn5.ShowToolTip = true
        GridTextColumn6.AllowFiltering = true
        GridTextColumn6.AllowResizing = true
        GridTextColumn6.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridTextColumn6.HeaderText = "referenceid"
        GridTextColumn6.MappingName = "referenceid"
        GridTextColumn6.ShowHeaderToolTip = true
        GridTextColumn6.ShowToolTip = true
        GridTextColumn6.Visible = false
        GridTextColumn7.AllowFiltering = true
        GridTextColumn7.AllowResizing = true
        GridTextColumn7.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridTextColumn7.HeaderText = "channel"
        GridTextColumn7.MappingName = "channel"
        GridTextColumn7.ShowHeaderToolTip = true
        GridTextColumn7.ShowToolTip = true
        GridTextColumn7.Visible = false
        GridTextColumn8.AllowFiltering = true
        GridTextColumn8.AllowResizing = true
        GridTextColumn8.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridTextColumn8.HeaderText = "sender"
        GridTextColumn8.MappingName = "sender"
        GridTextColumn8.ShowHeaderToolTip = true
        GridTextColumn8.ShowToolTip = true
        GridTextColumn8.Visible = false
        GridCheckBoxColumn1.AllowFiltering = true
        GridCheckBoxColumn1.AllowResizing = true
        GridCheckBoxColumn1.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridCheckBoxColumn1.HeaderText = "isalert"
        GridCheckBoxColumn1.MappingName = "isalert"
        GridCheckBoxColumn1.ShowHeaderToolTip = true
        GridCheckBoxColumn1.ShowToolTip = true
        GridCheckBoxColumn1.Visible = false
        GridNumericColumn3.AllowFiltering = true
        GridNumericColumn3.AllowResizing = true
        GridNumericColumn3.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridNumericColumn3.HeaderText = "idenvio"
        GridNumericColumn3.MappingName = "idenvio"
        GridNumericColumn3.ShowHeaderToolTip = true
        GridNumericColumn3.ShowToolTip = true
        GridNumericColumn3.Visible = false
        GridTextColumn9.AllowFiltering = true
        GridTextColumn9.AllowResizing = true
        GridTextColumn9.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridTextColumn9.HeaderText = "codigo"
        GridTextColumn9.MappingName = "codigo"
        GridTextColumn9.ShowHeaderToolTip = true
        GridTextColumn9.ShowToolTip = true
        GridTextColumn9.Visible = false
        GridTextColumn10.AllowFiltering = true
        GridTextColumn10.AllowResizing = true
        GridTextColumn10.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        GridTextColumn10.HeaderText = "priority"
        GridTextColumn10.MappingName = "priority"
        GridTextColumn10.ShowHeaderToolTip = true
        GridTextColumn10.ShowToolTip = true
        GridTextColumn10.Visible = false
        Me.gridEnviando.Columns.Add(GridNumericColumn1)
        Me.gridEnviando.Columns.Add(GridTextColumn1)
        Me.gridEnviando.Columns.Add(GridTextColumn2)
        Me.gridEnviando.Columns.Add(GridNumericColumn2)
        Me.gridEnviando.Columns.Add(GridTextColumn3)
        Me.gridEnviando.Columns.Add(GridDateTimeColumn1)
        Me.gridEnviando.Columns.Add(GridDateTimeColumn2)
        Me.gridEnviando.Columns.Add(GridDateTimeColumn3)
        Me.gridEnviando.Columns.Add(GridDateTimeColumn4)
        Me.gridEnviando.Columns.Add(GridTextColumn4)
        Me.gridEnviando.Columns.Add(GridTextColumn5)
        Me.gridEnviando.Columns.Add(GridTextColumn6)
        Me.gridEnviando.Columns.Add(GridTextColumn7)
        Me.gridEnviando.Columns.Add(GridTextColumn8)
        Me.gridEnviando.Columns.Add(GridCheckBoxColumn1)
        Me.gridEnviando.Columns.Add(GridNumericColumn3)
        Me.gridEnviando.Columns.Add(GridTextColumn9)
        Me.gridEnviando.Columns.Add(GridTextColumn10)
        Me.gridEnviando.ContextMenuStrip = Me.MenuEnviando
        Me.gridEnviando.DataSource = Me.Messages2BindingSource
        Me.gridEnviando.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridEnviando.Location = New System.Drawing.Point(0, 0)
        Me.gridEnviando.Margin = New System.Windows.Forms.Padding(2)
        Me.gridEnviando.Name = "gridEnviando"
        Me.gridEnviando.PreviewRowHeight = 35
        Me.gridEnviando.ShowHeaderToolTip = true
        Me.gridEnviando.ShowToolTip = true
        Me.gridEnviando.Size = New System.Drawing.Size(1364, 391)
        Me.gridEnviando.Style.HeaderStyle.FilterIconColor = System.Drawing.Color.FromArgb(CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer), CType(CType(29,Byte),Integer))
        Me.gridEnviando.TabIndex = 1
        Me.gridEnviando.Text = "SfDataGrid1"
        '
        'MenuEnviando
        '
        Me.MenuEnviando.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuEnviando.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReenviarMensajeToolStripMenuItem, Me.ToolStripSeparator1, Me.EliminarMensajeToolStripMenuItem, Me.ToolStripSeparator2, Me.CancelarMensajeToolStripMenuItem})
        Me.MenuEnviando.Name = "ContextMenuStrip2"
        Me.MenuEnviando.Size = New System.Drawing.Size(168, 82)
        '
        'ReenviarMensajeToolStripMenuItem
        '
        Me.ReenviarMensajeToolStripMenuItem.Name = "ReenviarMensajeToolStripMenuItem"
        Me.ReenviarMensajeToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ReenviarMensajeToolStripMenuItem.Text = "Reenviar mensaje"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(164, 6)
        '
        'EliminarMensajeToolStripMenuItem
        '
        Me.EliminarMensajeToolStripMenuItem.Name = "EliminarMensajeToolStripMenuItem"
        Me.EliminarMensajeToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.EliminarMensajeToolStripMenuItem.Text = "Eliminar Mensaje"
        Me.EliminarMensajeToolStripMenuItem.ToolTipText = "Borra el mensaje de la Base de datos, y registrar para auditoría"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(164, 6)
        '
        'CancelarMensajeToolStripMenuItem
        '
        Me.CancelarMensajeToolStripMenuItem.Name = "CancelarMensajeToolStripMenuItem"
        Me.CancelarMensajeToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CancelarMensajeToolStripMenuItem.Text = "Cancelar Mensaje"
        Me.CancelarMensajeToolStripMenuItem.ToolTipText = "No enviar el mensaje, cambiar estado a CANCELADO"
        '
        'Messages2BindingSource
        '
        Me.Messages2BindingSource.DataMember = "messages2"
        Me.Messages2BindingSource.DataSource = Me.Ds_mensajes
        '
        'tabMensajesEntrantes
        '
        tabMensajesEntrantes.Controls.Add(Me.gridMessagesIn)
        tabMensajesEntrantes.Image = My.Resources.Resources.email_add
        tabMensajesEntrantes.Location = New System.Drawing.Point(1, 25)
        tabMensajesEntrantes.Margin = New System.Windows.Forms.Padding(2)
        tabMensajesEntrantes.Name = "tabMensajesEntrantes"
        tabMensajesEntrantes.Size = New System.Drawing.Size(1364, 391)
        tabMensajesEntrantes.TabIndex = 3
        tabMensajesEntrantes.Text = "Recibidos"
        '
        'gridMessagesIn
        '
        Me.gridMessagesIn.AccessibleName = "Table"
        Me.gridMessagesIn.AllowFiltering = true
        Me.gridMessagesIn.AllowResizingColumns = true
        GridNumericColumn4.AllowEditing = false
        GridNumericColumn4.AllowFiltering = true
        GridNumericColumn4.AllowResizing = true
        GridNumericColumn4.Format = "#"
        GridNumericColumn4.HeaderText = "id"
        GridNumericColumn4.MappingName = "id"
        GridNumericColumn4.ShowHeaderToolTip = true
        GridNumericColumn4.ShowToolTip = true
        GridTextColumn11.AllowFiltering = true
        GridTextColumn11.AllowResizing = true
        GridTextColumn11.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.LastColumnFill
        GridTextColumn11.HeaderText = "channel"
        GridTextColumn11.MappingName = "channel"
        GridTextColumn11.ShowHeaderToolTip = true
        GridTextColumn11.ShowToolTip = true
        GridDateTimeColumn5.AllowFiltering = true
        GridDateTimeColumn5.AllowResizing = true
        GridDateTimeColumn5.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.LastColumnFill
        GridDateTimeColumn5.Format = "G"
        GridDateTimeColumn5.HeaderText = "lastupdated"
        GridDateTimeColumn5.MappingName = "lastupdated"
        GridDateTimeColumn5.MaxDateTime = New Date(9999, 12, 31, 23, 59, 59, 999)
        GridDateTimeColumn5.ShowHeaderToolTip = true
        GridDateTimeColumn5.ShowToolTip = true
        GridTextColumn12.AllowFiltering = true
        GridTextColumn12.AllowResizing = true
        GridTextColumn12.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.LastColumnFill
        GridTextColumn12.HeaderText = "type"
        GridTextColumn12.MappingName = "type"
        GridTextColumn12.ShowHeaderToolTip = true
        GridTextColumn12.ShowToolTip = true
        GridTextColumn13.AllowFiltering = true
        GridTextColumn13.AllowResizing = true
        GridTextColumn13.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.LastColumnFill
        GridTextColumn13.HeaderText = "sender"
        GridTextColumn13.MappingName = "sender"
        GridTextColumn13.ShowHeaderToolTip = true
        GridTextColumn13.ShowToolTip = true
        GridTextColumn14.AllowFiltering = true
        GridTextColumn14.AllowResizing = true
        GridTextColumn14.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.Fill
        GridTextColumn14.HeaderText = "body"
        GridTextColumn14.MappingName = "body"
        GridTextColumn14.ShowHeaderToolTip = true
        GridTextColumn14.ShowToolTip = true
        Me.gridMessagesIn.Columns.Add(GridNumericColumn4)
        Me.gridMessagesIn.Columns.Add(GridTextColumn11)
        Me.gridMessagesIn.Columns.Add(GridDateTimeColumn5)
        Me.gridMessagesIn.Columns.Add(GridTextColumn12)
        Me.gridMessagesIn.Columns.Add(GridTextColumn13)
        Me.gridMessagesIn.Columns.Add(GridTextColumn14)
        Me.gridMessagesIn.DataSource = Me.MessagesInBindingSource
        Me.gridMessagesIn.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridMessagesIn.Location = New System.Drawing.Point(0, 0)
        Me.gridMessagesIn.Margin = New System.Windows.Forms.Padding(2)
        Me.gridMessagesIn.Name = "gridMessagesIn"
        Me.gridMessagesIn.PreviewRowHeight = 35
        Me.gridMessagesIn.ShowHeaderToolTip = true
        Me.gridMessagesIn.ShowToolTip = true
        Me.gridMessagesIn.Size = New System.Drawing.Size(1364, 391)
        Me.gridMessagesIn.TabIndex = 1
        Me.gridMessagesIn.Text = "SfDataGrid3"
        '
        'MessagesInBindingSource
        '
        Me.MessagesInBindingSource.DataMember = "messagesIn"
        Me.MessagesInBindingSource.DataSource = Me.Ds_mensajes
        '
        'tabCargas
        '
        tabCargas.Controls.Add(Me.SfDataGrid2)
        tabCargas.Image = My.Resources.Resources.calendar_view_month
        tabCargas.Location = New System.Drawing.Point(1, 25)
        tabCargas.Margin = New System.Windows.Forms.Padding(2)
        tabCargas.Name = "tabCargas"
        tabCargas.Size = New System.Drawing.Size(1364, 391)
        tabCargas.TabIndex = 4
        tabCargas.Text = "Historico cargas"
        '
        'SfDataGrid2
        '
        Me.SfDataGrid2.AccessibleName = "Table"
        Me.SfDataGrid2.AllowFiltering = true
        Me.SfDataGrid2.AllowResizingColumns = true
        Me.SfDataGrid2.AutoGenerateColumns = false
        GridNumericColumn5.AllowEditing = false
        GridNumericColumn5.AllowFiltering = true
        GridNumericColumn5.AllowResizing = true
        GridNumericColumn5.Format = "#"
        GridNumericColumn5.HeaderText = "id"
        GridNumericColumn5.MappingName = "id"
        GridNumericColumn5.ShowHeaderToolTip = true
        GridNumericColumn5.ShowToolTip = true
        GridDateTimeColumn6.AllowFiltering = true
        GridDateTimeColumn6.AllowResizing = true
        GridDateTimeColumn6.HeaderText = "Fecha Carga"
        GridDateTimeColumn6.MappingName = "fecha"
        GridDateTimeColumn6.MaxDateTime = New Date(9999, 12, 31, 23, 59, 59, 999)
        GridDateTimeColumn6.ShowHeaderToolTip = true
        GridDateTimeColumn6.ShowToolTip = true
        GridDateTimeColumn7.AllowFiltering = true
        GridDateTimeColumn7.AllowResizing = true
        GridDateTimeColumn7.HeaderText = "Fecha Envío"
        GridDateTimeColumn7.MappingName = "fechaCuotas"
        GridDateTimeColumn7.MaxDateTime = New Date(9999, 12, 31, 23, 59, 59, 999)
        GridDateTimeColumn7.ShowHeaderToolTip = true
        GridDateTimeColumn7.ShowToolTip = true
        GridTextColumn15.AllowFiltering = true
        GridTextColumn15.AllowResizing = true
        GridTextColumn15.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.LastColumnFill
        GridTextColumn15.HeaderText = "Tipo"
        GridTextColumn15.MappingName = "tipo"
        GridTextColumn15.ShowHeaderToolTip = true
        GridTextColumn15.ShowToolTip = true
        GridNumericColumn6.AllowFiltering = true
        GridNumericColumn6.AllowResizing = true
        GridNumericColumn6.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.AllCells
        GridNumericColumn6.Format = "#"
        GridNumericColumn6.HeaderText = "Cant Mensajes"
        GridNumericColumn6.MappingName = "mensajes"
        GridNumericColumn6.ShowHeaderToolTip = true
        GridNumericColumn6.ShowToolTip = true
        GridTextColumn16.AllowFiltering = true
        GridTextColumn16.AllowResizing = true
        GridTextColumn16.AutoSizeColumnsMode = Syncfusion.WinForms.DataGrid.Enums.AutoSizeColumnsMode.Fill
        GridTextColumn16.HeaderText = "Comentarios"
        GridTextColumn16.MappingName = "comentarios"
        GridTextColumn16.ShowHeaderToolTip = true
        GridTextColumn16.ShowToolTip = true
        Me.SfDataGrid2.Columns.Add(GridNumericColumn5)
        Me.SfDataGrid2.Columns.Add(GridDateTimeColumn6)
        Me.SfDataGrid2.Columns.Add(GridDateTimeColumn7)
        Me.SfDataGrid2.Columns.Add(GridTextColumn15)
        Me.SfDataGrid2.Columns.Add(GridNumericColumn6)
        Me.SfDataGrid2.Columns.Add(GridTextColumn16)
        Me.SfDataGrid2.DataMember = "LogCargadeDatos"
        Me.SfDataGrid2.DataSource = Me.DsmensajesBindingSource
        Me.SfDataGrid2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SfDataGrid2.Location = New System.Drawing.Point(0, 0)
        Me.SfDataGrid2.Margin = New System.Windows.Forms.Padding(2)
        Me.SfDataGrid2.Name = "SfDataGrid2"
        Me.SfDataGrid2.PreviewRowHeight = 35
        Me.SfDataGrid2.ShowHeaderToolTip = true
        Me.SfDataGrid2.ShowToolTip = true
        Me.SfDataGrid2.Size = New System.Drawing.Size(1364, 391)
        Me.SfDataGrid2.TabIndex = 0
        Me.SfDataGrid2.Text = "SfDataGrid2"
        '
        'LogCargadeDatosBindingSource
        '
        Me.LogCargadeDatosBindingSource.DataMember = "logCargadeDatos"
        Me.LogCargadeDatosBindingSource.DataSource = Me.Ds_mensajes
        '
        'C1SuperTooltip1
        '
        Me.C1SuperTooltip1.BackgroundGradient = C1.Win.C1SuperTooltip.BackgroundGradient.Yellow
        Me.C1SuperTooltip1.Font = New System.Drawing.Font("Tahoma", 8!)
        Me.C1SuperTooltip1.IsBalloon = true
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(27, 218)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = false
        Me.GroupBox1.Text = "GroupBox1"
        '
        'miniToolStrip
        '
        Me.miniToolStrip.AddNewItem = Nothing
        Me.miniToolStrip.AutoSize = false
        Me.miniToolStrip.CanOverflow = false
        Me.miniToolStrip.CountItem = Nothing
        Me.miniToolStrip.DeleteItem = Nothing
        Me.miniToolStrip.Dock = System.Windows.Forms.DockStyle.None
        Me.miniToolStrip.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.miniToolStrip.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.miniToolStrip.Location = New System.Drawing.Point(288, 4)
        Me.miniToolStrip.MoveFirstItem = Nothing
        Me.miniToolStrip.MoveLastItem = Nothing
        Me.miniToolStrip.MoveNextItem = Nothing
        Me.miniToolStrip.MovePreviousItem = Nothing
        Me.miniToolStrip.Name = "miniToolStrip"
        Me.miniToolStrip.PositionItem = Nothing
        Me.miniToolStrip.Size = New System.Drawing.Size(619, 27)
        Me.miniToolStrip.TabIndex = 8
        '
        'BindingNavigatorMoveFirstItem2
        '
        Me.BindingNavigatorMoveFirstItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem2.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem2.Image"),System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem2.Name = "BindingNavigatorMoveFirstItem2"
        Me.BindingNavigatorMoveFirstItem2.RightToLeftAutoMirrorImage = true
        Me.BindingNavigatorMoveFirstItem2.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveFirstItem2.Text = "Mover primero"
        '
        'BindingNavigatorMovePreviousItem2
        '
        Me.BindingNavigatorMovePreviousItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem2.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem2.Image"),System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem2.Name = "BindingNavigatorMovePreviousItem2"
        Me.BindingNavigatorMovePreviousItem2.RightToLeftAutoMirrorImage = true
        Me.BindingNavigatorMovePreviousItem2.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMovePreviousItem2.Text = "Mover anterior"
        '
        'BindingNavigatorSeparator6
        '
        Me.BindingNavigatorSeparator6.Name = "BindingNavigatorSeparator6"
        Me.BindingNavigatorSeparator6.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorPositionItem2
        '
        Me.BindingNavigatorPositionItem2.AccessibleName = "Posición"
        Me.BindingNavigatorPositionItem2.AutoSize = false
        Me.BindingNavigatorPositionItem2.Font = New System.Drawing.Font("Segoe UI", 9!)
        Me.BindingNavigatorPositionItem2.Name = "BindingNavigatorPositionItem2"
        Me.BindingNavigatorPositionItem2.Size = New System.Drawing.Size(50, 27)
        Me.BindingNavigatorPositionItem2.Text = "0"
        Me.BindingNavigatorPositionItem2.ToolTipText = "Posición actual"
        '
        'BindingNavigatorCountItem2
        '
        Me.BindingNavigatorCountItem2.Name = "BindingNavigatorCountItem2"
        Me.BindingNavigatorCountItem2.Size = New System.Drawing.Size(37, 24)
        Me.BindingNavigatorCountItem2.Text = "de {0}"
        Me.BindingNavigatorCountItem2.ToolTipText = "Número total de elementos"
        '
        'BindingNavigatorSeparator7
        '
        Me.BindingNavigatorSeparator7.Name = "BindingNavigatorSeparator7"
        Me.BindingNavigatorSeparator7.Size = New System.Drawing.Size(6, 27)
        '
        'BindingNavigatorMoveNextItem2
        '
        Me.BindingNavigatorMoveNextItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem2.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem2.Image"),System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem2.Name = "BindingNavigatorMoveNextItem2"
        Me.BindingNavigatorMoveNextItem2.RightToLeftAutoMirrorImage = true
        Me.BindingNavigatorMoveNextItem2.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveNextItem2.Text = "Mover siguiente"
        '
        'BindingNavigatorMoveLastItem2
        '
        Me.BindingNavigatorMoveLastItem2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem2.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem2.Image"),System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem2.Name = "BindingNavigatorMoveLastItem2"
        Me.BindingNavigatorMoveLastItem2.RightToLeftAutoMirrorImage = true
        Me.BindingNavigatorMoveLastItem2.Size = New System.Drawing.Size(24, 24)
        Me.BindingNavigatorMoveLastItem2.Text = "Mover último"
        '
        'BindingNavigatorSeparator8
        '
        Me.BindingNavigatorSeparator8.Name = "BindingNavigatorSeparator8"
        Me.BindingNavigatorSeparator8.Size = New System.Drawing.Size(6, 27)
        '
        'btnNuevoListasNumeros
        '
        Me.btnNuevoListasNumeros.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnNuevoListasNumeros.Image = CType(resources.GetObject("btnNuevoListasNumeros.Image"),System.Drawing.Image)
        Me.btnNuevoListasNumeros.Name = "btnNuevoListasNumeros"
        Me.btnNuevoListasNumeros.RightToLeftAutoMirrorImage = true
        Me.btnNuevoListasNumeros.Size = New System.Drawing.Size(24, 24)
        Me.btnNuevoListasNumeros.Text = "Agregar nuevo"
        '
        'btnEliminarListasNumeros
        '
        Me.btnEliminarListasNumeros.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnEliminarListasNumeros.Image = CType(resources.GetObject("btnEliminarListasNumeros.Image"),System.Drawing.Image)
        Me.btnEliminarListasNumeros.Name = "btnEliminarListasNumeros"
        Me.btnEliminarListasNumeros.RightToLeftAutoMirrorImage = true
        Me.btnEliminarListasNumeros.Size = New System.Drawing.Size(24, 24)
        Me.btnEliminarListasNumeros.Text = "Eliminar"
        '
    End Sub

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.btnGuardarListasnumeros.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnGuardarListasnumeros.Image = My.Resources.Resources.disk
        Me.btnGuardarListasnumeros.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnGuardarListasnumeros.Name = "btnGuardarListasnumeros"
        Me.btnGuardarListasnumeros.Size = New System.Drawing.Size(24, 24)
        Me.btnGuardarListasnumeros.Text = "ToolStripButton1"
        '
        'BindingNavigator3
        '
        Me.BindingNavigator3.AddNewItem = Me.btnNuevoListasNumeros
        Me.BindingNavigator3.BindingSource = Me.ListanumerosBindingSource
        Me.BindingNavigator3.CountItem = Me.BindingNavigatorCountItem2
        Me.BindingNavigator3.DeleteItem = Me.btnEliminarListasNumeros
        Me.BindingNavigator3.Dock = System.Windows.Forms.DockStyle.None
        Me.BindingNavigator3.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.BindingNavigator3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem2, Me.BindingNavigatorMovePreviousItem2, Me.BindingNavigatorSeparator6, Me.BindingNavigatorPositionItem2, Me.BindingNavigatorCountItem2, Me.BindingNavigatorSeparator7, Me.BindingNavigatorMoveNextItem2, Me.BindingNavigatorMoveLastItem2, Me.BindingNavigatorSeparator8, Me.btnNuevoListasNumeros, Me.btnEliminarListasNumeros, Me.btnGuardarListasnumeros})
        Me.BindingNavigator3.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator3.MoveFirstItem = Me.BindingNavigatorMoveFirstItem2
        Me.BindingNavigator3.MoveLastItem = Me.BindingNavigatorMoveLastItem2
        Me.BindingNavigator3.MoveNextItem = Me.BindingNavigatorMoveNextItem2
        Me.BindingNavigator3.MovePreviousItem = Me.BindingNavigatorMovePreviousItem2
        Me.BindingNavigator3.Name = "BindingNavigator3"
        Me.BindingNavigator3.PositionItem = Me.BindingNavigatorPositionItem2
        Me.BindingNavigator3.Size = New System.Drawing.Size(619, 27)
        Me.BindingNavigator3.TabIndex = 8
        Me.BindingNavigator3.Text = "BindingNavigator3"
        '
        'dsPlantillasTableAdapterManager
        '
        Me.dsPlantillasTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.dsPlantillasTableAdapterManager.lista_numerosTableAdapter = Me.Lista_numerosTableAdapter1
        Me.dsPlantillasTableAdapterManager.listasTableAdapter = Me.ListasTableAdapter1
        Me.dsPlantillasTableAdapterManager.misPlantillasTableAdapter = Me.MisPlantillasTableAdapter
        Me.dsPlantillasTableAdapterManager.plantillasTableAdapter = Nothing
        Me.dsPlantillasTableAdapterManager.UpdateOrder = SMSengine_cliente.ds_plantillasTableAdapters.TableAdapterManager.UpdateOrderOption.UpdateInsertDelete
        '
        'Lista_numerosTableAdapter1
        '
        Me.Lista_numerosTableAdapter1.ClearBeforeFill = True
        '
        'ListasTableAdapter1
        '
        Me.ListasTableAdapter1.ClearBeforeFill = True
        '
        'MisPlantillasTableAdapter
        '
        Me.MisPlantillasTableAdapter.ClearBeforeFill = True
        '
        'EnviosProgramadosBindingSource
        '
        Me.EnviosProgramadosBindingSource.DataMember = "EnviosProgramados"
        Me.EnviosProgramadosBindingSource.DataSource = Me.Ds_mensajes
        '
        'MessagesBindingSource
        '
        Me.MessagesBindingSource.DataMember = "messages"
        Me.MessagesBindingSource.DataSource = Me.Ds_mensajes
        '
        'MessagesTableAdapter
        '
        Me.MessagesTableAdapter.ClearBeforeFill = True
        '
        'Messages2TableAdapter
        '
        Me.Messages2TableAdapter.ClearBeforeFill = True
        '
        'MessagesInTableAdapter
        '
        Me.MessagesInTableAdapter.ClearBeforeFill = True
        '
        'EnviosProgramadosTableAdapter
        '
        Me.EnviosProgramadosTableAdapter.ClearBeforeFill = True
        '
        'LogCargadeDatosTableAdapter
        '
        Me.LogCargadeDatosTableAdapter.ClearBeforeFill = True
        '
        'timerIndicadores
        '
        Me.timerIndicadores.Interval = 5000
        '
        'EstadoEnviosHoyBindingSource
        '
        Me.EstadoEnviosHoyBindingSource.DataMember = "estadoEnviosHoy"
        Me.EstadoEnviosHoyBindingSource.DataSource = Me.DsmensajesBindingSource
        '
        'EstadoEnviosHoyTableAdapter
        '
        Me.EstadoEnviosHoyTableAdapter.ClearBeforeFill = True
        '
        'EstadoTodosEnviosBindingSource
        '
        Me.EstadoTodosEnviosBindingSource.DataMember = "estadoTodosEnvios"
        Me.EstadoTodosEnviosBindingSource.DataSource = Me.Ds_mensajes
        '
        'EstadoTodosEnviosTableAdapter
        '
        Me.EstadoTodosEnviosTableAdapter.ClearBeforeFill = True
        '
        'dsMensajesTableAdapterManager
        '
        Me.dsMensajesTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.dsMensajesTableAdapterManager.EnviosProgramadosTableAdapter = Me.EnviosProgramadosTableAdapter
        Me.dsMensajesTableAdapterManager.logCargadeDatosTableAdapter = Me.LogCargadeDatosTableAdapter
        Me.dsMensajesTableAdapterManager.messages2TableAdapter = Me.Messages2TableAdapter
        Me.dsMensajesTableAdapterManager.messagesInTableAdapter = Me.MessagesInTableAdapter
        Me.dsMensajesTableAdapterManager.messagesNuevoTableAdapter = Nothing
        Me.dsMensajesTableAdapterManager.messagesTableAdapter = Me.MessagesTableAdapter
        Me.dsMensajesTableAdapterManager.UpdateOrder = SMSengine_cliente.ds_mensajesTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PlantillasTableAdapterConfig
        '
        Me.PlantillasTableAdapterConfig.ClearBeforeFill = True
        '
        'dsConfiguracionTableAdapterManager
        '
        Me.dsConfiguracionTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.dsConfiguracionTableAdapterManager.plantillasTableAdapter = Me.PlantillasTableAdapterConfig
        Me.dsConfiguracionTableAdapterManager.UpdateOrder = SMSengine_cliente.ds_configuracionTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'PlantillasBindingSource
        '
        Me.PlantillasBindingSource.DataMember = "plantillas"
        Me.PlantillasBindingSource.DataSource = Me.ds_plantillas
        '
        'PlantillasTableAdapter
        '
        Me.PlantillasTableAdapter.ClearBeforeFill = True
        '
        'VEnviosxHoraBindingSource
        '
        Me.VEnviosxHoraBindingSource.DataMember = "vEnviosxHora"
        Me.VEnviosxHoraBindingSource.DataSource = Me.DsmensajesBindingSource
        '
        'VEnviosxHoraTableAdapter
        '
        Me.VEnviosxHoraTableAdapter.ClearBeforeFill = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1366, 592)
        Me.Controls.Add(Me.tabCont)
        Me.Controls.Add(Me.C1StatusBar1)
        Me.Controls.Add(Me.tabMenu)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Main"
        Me.Text = "Motor SMS  - Modulo Operador                     EvteVan.com"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ds_plantillas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1StatusBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1CommandHolder1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabCont, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCont.ResumeLayout(False)
        Me.tabDashboardEnvios.ResumeLayout(False)
        CType(Me.TabControlAdv1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlAdv1.ResumeLayout(False)
        Me.enviadosHoy.ResumeLayout(False)
        CType(Me.SfDataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuCargados.ResumeLayout(False)
        CType(Me.DsmensajesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_mensajes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.enviadosTodos.ResumeLayout(False)
        CType(Me.gridCargados, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageAdv1.ResumeLayout(False)
        CType(Me.SfDataGrid3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.tabImpExcel.ResumeLayout(False)
        CType(Me.C1DockingTab2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab2.ResumeLayout(False)
        Me.tab_plantilladelmensaje.ResumeLayout(False)
        Me.tab_plantilladelmensaje.PerformLayout()
        Me.pnl_notificError.ResumeLayout(False)
        Me.pnl_notificError.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.grpTextoMensaje.ResumeLayout(False)
        Me.grpTextoMensaje.PerformLayout()
        CType(Me.txtTextoMensaje, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_plantilla.ResumeLayout(False)
        Me.grp_plantilla.PerformLayout()
        CType(Me.listPlantillas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.misPlantillasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.num_columnamensajes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_columnaFechas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.num_columnaTelefonos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grid_previewMensajes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grid_previewExcel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_datosdelarchivo.ResumeLayout(False)
        Me._tab.ResumeLayout(False)
        Me.tabPage1.ResumeLayout(False)
        CType(Me._flex_excel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tab_mensajesparaenviar.ResumeLayout(False)
        Me.tab_mensajesparaenviar.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.grid_errores, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grid_mensajesparaenviar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabImpServidor.ResumeLayout(False)
        CType(Me.C1DockingTab3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1DockingTab3.ResumeLayout(False)
        Me.tabPlantillas.ResumeLayout(False)
        Me.tabPlantillas.PerformLayout()
        CType(Me.gridPlantillas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlantillasBindingSourceConfig, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ds_configuracion, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlantillasBindingNavigatorConfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PlantillasBindingNavigatorConfig.ResumeLayout(False)
        Me.PlantillasBindingNavigatorConfig.PerformLayout()
        Me.tabListas.ResumeLayout(False)
        CType(Me.C1SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.C1SplitContainer1.ResumeLayout(False)
        Me.C1SplitterPanel1.ResumeLayout(False)
        Me.C1SplitterPanel1.PerformLayout()
        CType(Me.C1FlexGrid4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ListasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavigatorListas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigatorListas.ResumeLayout(False)
        Me.NavigatorListas.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.C1SplitterPanel2.ResumeLayout(False)
        Me.C1SplitterPanel2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.NavigatorListasNumeros, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NavigatorListasNumeros.ResumeLayout(False)
        Me.NavigatorListasNumeros.PerformLayout()
        CType(Me.ListanumerosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.C1FlexGrid5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMensajesEnviados.ResumeLayout(False)
        CType(Me.gridEnviando, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuEnviando.ResumeLayout(False)
        CType(Me.Messages2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMensajesEntrantes.ResumeLayout(False)
        CType(Me.gridMessagesIn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessagesInBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCargas.ResumeLayout(False)
        CType(Me.SfDataGrid2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogCargadeDatosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.miniToolStrip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator3.ResumeLayout(False)
        Me.BindingNavigator3.PerformLayout()
        CType(Me.EnviosProgramadosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessagesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoEnviosHoyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EstadoTodosEnviosBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PlantillasBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VEnviosxHoraBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents tabMenu As C1.Win.C1Ribbon.C1Ribbon
    Friend WithEvents C1StatusBar1 As C1.Win.C1Ribbon.C1StatusBar
    Friend WithEvents C1CommandHolder1 As C1.Win.C1Command.C1CommandHolder
    Friend WithEvents C1Command1 As C1.Win.C1Command.C1Command
    Friend WithEvents C1Command2 As C1.Win.C1Command.C1Command
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents _Book As C1.C1Excel.C1XLBook
    Friend WithEvents tabCont As C1.Win.C1Command.C1DockingTab
    Friend WithEvents tabMensajesEnviados As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents C1SuperTooltip1 As C1.Win.C1SuperTooltip.C1SuperTooltip
    Friend WithEvents tabImpExcel As C1.Win.C1Command.C1DockingTabPage
    Private WithEvents _tab As TabControl
    Private WithEvents tabPage1 As TabPage
    Private WithEvents _flex_excel As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents C1DockingTab2 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents tab_datosdelarchivo As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents tab_plantilladelmensaje As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents txtTextoEjemplo As TextBox
    Friend WithEvents txtTextoMensaje As C1.Win.C1Input.C1TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents link_copiarejemplo As LinkLabel
    Friend WithEvents Label1 As Label
    Friend WithEvents grid_previewExcel As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents Label5 As Label
    Friend WithEvents grid_previewMensajes As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents lblColumnaFechas As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents tab_mensajesparaenviar As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents link_vermensajes As LinkLabel
    Friend WithEvents grid_mensajesparaenviar As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents lblErrores2 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents grid_errores As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents num_columnaTelefonos As NumericUpDown
    Friend WithEvents num_columnaFechas As NumericUpDown
    Friend WithEvents lblErrores As Label
    Friend WithEvents lbl_caracteresRestantes As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents link_verdatos As LinkLabel
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents chkUsarPlantilla As CheckBox
    Friend WithEvents chk_enviarahora As CheckBox
    Friend WithEvents num_columnamensajes As NumericUpDown
    Friend WithEvents grp_plantilla As GroupBox
    Friend WithEvents tabImpServidor As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Ds_mensajes As Global.SMSengine_cliente.ds_mensajes
    Friend WithEvents MessagesBindingSource As BindingSource
    Friend WithEvents MessagesTableAdapter As Global.SMSengine_cliente.ds_mensajesTableAdapters.messagesTableAdapter
    Friend WithEvents DsmensajesBindingSource As BindingSource
    Friend WithEvents tabMensajesEntrantes As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents RibbonGroup11 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents dateDesde As C1.Win.C1Ribbon.RibbonDatePicker
    Friend WithEvents dateHasta As C1.Win.C1Ribbon.RibbonDatePicker
    Friend WithEvents RibbonGroup4 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnConexion As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents C1DockingTab3 As C1.Win.C1Command.C1DockingTab
    Friend WithEvents conftexto As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents datoslista As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents mensajesenviar As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Messages2BindingSource As BindingSource
    Friend WithEvents Messages2TableAdapter As Global.SMSengine_cliente.ds_mensajesTableAdapters.messages2TableAdapter
    Friend WithEvents butActualizar As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup71 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonGroup21 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnSeleccionaArchivo As C1.Win.C1Ribbon.RibbonButton

    ''' <summary>
    ''' These ribbon items are Private, unlike the Friend fields around them, so only code inside
    ''' Main can reach them.
    ''' </summary>
    Private WithEvents ListasTabGroup As C1.Win.C1Ribbon.RibbonContextualTabGroup
    Private WithEvents tabMenuListas As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents TabMenuPlantillas As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents RibbonLabel1 As C1.Win.C1Ribbon.RibbonLabel
    Private WithEvents RibbonLabel2 As C1.Win.C1Ribbon.RibbonLabel
    Private WithEvents RibbonLabel3 As C1.Win.C1Ribbon.RibbonLabel

    Friend WithEvents num_ignorarfilas As C1.Win.C1Ribbon.RibbonNumericBox
    Friend WithEvents RibbonGroup63 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents date_cambiarfecha As C1.Win.C1Ribbon.RibbonDatePicker
    Friend WithEvents btn_cambiarfecha As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup32 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnEnviar As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup51 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonComboBox11 As C1.Win.C1Ribbon.RibbonComboBox
    Friend WithEvents RibbonGroup611 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents date_cambiarfecha11 As C1.Win.C1Ribbon.RibbonDatePicker
    Friend WithEvents RibbonGroup311 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btn_enviar11 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup112 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents dateDesde2 As C1.Win.C1Ribbon.RibbonDatePicker
    Friend WithEvents dateHasta2 As C1.Win.C1Ribbon.RibbonDatePicker
    Friend WithEvents butActualizar2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup1121 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents dateDesde3 As C1.Win.C1Ribbon.RibbonDatePicker
    Friend WithEvents dateHasta3 As C1.Win.C1Ribbon.RibbonDatePicker
    Friend WithEvents butActualizar21 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents tabCargas As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents MessagesInBindingSource As BindingSource
    Friend WithEvents MessagesInTableAdapter As ds_mensajesTableAdapters.messagesInTableAdapter
    Friend WithEvents EnviosProgramadosBindingSource As BindingSource
    Friend WithEvents EnviosProgramadosTableAdapter As ds_mensajesTableAdapters.EnviosProgramadosTableAdapter
    Friend WithEvents LogCargadeDatosBindingSource As BindingSource
    Friend WithEvents LogCargadeDatosTableAdapter As ds_mensajesTableAdapters.logCargadeDatosTableAdapter
    Friend WithEvents lblIgnorados As Label
    Friend WithEvents lblIgnorados2 As Label
    Friend WithEvents lblCargados As LinkLabel
    Friend WithEvents lblCargados2 As LinkLabel
    Friend WithEvents MenuCargados As ContextMenuStrip
    Friend WithEvents mnuEliminarCarga As ToolStripMenuItem
    Friend WithEvents mnuReenviarCola As ToolStripMenuItem
    Friend WithEvents MenuEnviando As ContextMenuStrip
    Friend WithEvents ReenviarMensajeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents guardarPlantilla As LinkLabel
    Friend WithEvents misPlantillasBindingSource As BindingSource
    Private WithEvents RibbonQat1 As C1.Win.C1Ribbon.RibbonQat
    Private WithEvents rib_status As C1.Win.C1Ribbon.RibbonLabel
    Private WithEvents SeguimientoTabGroup As C1.Win.C1Ribbon.RibbonContextualTabGroup
    Private WithEvents tabMenuEnviados As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents ConfiguracionTabGroup As C1.Win.C1Ribbon.RibbonContextualTabGroup
    Private WithEvents tabMenuServidor As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents rib_status2 As C1.Win.C1Ribbon.RibbonLabel
    Private WithEvents CrearMensajeTabGroup As C1.Win.C1Ribbon.RibbonContextualTabGroup
    Private WithEvents tabMenuImpExcel As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents RibbonLabel11 As C1.Win.C1Ribbon.RibbonLabel
    Private WithEvents RibbonLabel21 As C1.Win.C1Ribbon.RibbonLabel
    Private WithEvents RibbonLabel31 As C1.Win.C1Ribbon.RibbonLabel
    Private WithEvents tabMenuImpServidor As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents RibbonLabel51 As C1.Win.C1Ribbon.RibbonLabel
    Private WithEvents RibbonLabel41 As C1.Win.C1Ribbon.RibbonLabel
    Private WithEvents tabMenuRecibidos As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents tabMenuCargas As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents RibbonSeparator1 As C1.Win.C1Ribbon.RibbonSeparator
    Private WithEvents lblStatus As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents tabListas As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents ListasBindingSource As BindingSource
    Friend WithEvents ListasTableAdapter As ds_plantillasTableAdapters.listasTableAdapter
    Friend WithEvents ListanumerosBindingSource As BindingSource
    Friend WithEvents Lista_numerosTableAdapter As ds_plantillasTableAdapters.lista_numerosTableAdapter
    Friend WithEvents RibbonGroup111 As C1.Win.C1Ribbon.RibbonGroup

    Friend WithEvents BindingNavigatorCountItem3 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents btnEliminarListasNumeros1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem3 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnGuardarListasNumeros1 As System.Windows.Forms.ToolStripButton
    Private WithEvents RibbonLabel4 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblContNumeros As System.Windows.Forms.Label
    Friend WithEvents lblUltimaCarga As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnVaciarLista As System.Windows.Forms.Button
    Friend WithEvents btnEliminarDuplicados As System.Windows.Forms.Button
    Private WithEvents RibbonLabel5 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents RibbonGroup10 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents enviandoIdMensaje As C1.Win.C1Ribbon.RibbonNumericBox
    Friend WithEvents EnviandoBtnCancelar As C1.Win.C1Ribbon.RibbonButton
    Private WithEvents RibbonLabel6 As C1.Win.C1Ribbon.RibbonLabel
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EliminarMensajeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CancelarMensajeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkVerificarDatos As System.Windows.Forms.CheckBox
    Friend WithEvents listPlantillas As Syncfusion.Windows.Forms.Tools.MultiColumnComboBox
    Friend WithEvents btnGenerarMensajes As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents grpTextoMensaje As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pnl_notificError As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents MisPlantillasTableAdapter As SMSengine_cliente.ds_plantillasTableAdapters.misPlantillasTableAdapter
    Friend WithEvents btnVistaPrevia As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents chkUsarColumna As System.Windows.Forms.CheckBox
    Private WithEvents ds_plantillas As ds_plantillas
    Friend WithEvents gridEnviando As Syncfusion.WinForms.DataGrid.SfDataGrid
    Friend WithEvents RibbonGroup12 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnActualizarDashboard As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents tabDashboardEnvios As C1.Win.C1Command.C1DockingTabPage
    Private WithEvents tabMenuEstadoEnvios As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtContarTodosMisSmsHoy As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents contarMisSinEnviar As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents contarMisEnviadosHoy As Syncfusion.WinForms.Controls.SfButton
    Friend WithEvents timerIndicadores As System.Windows.Forms.Timer
    Friend WithEvents EstadoEnviosHoyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EstadoEnviosHoyTableAdapter As SMSengine_cliente.ds_mensajesTableAdapters.estadoEnviosHoyTableAdapter
    Friend WithEvents SfDataGrid1 As Syncfusion.WinForms.DataGrid.SfDataGrid
    Friend WithEvents EstadoTodosEnviosBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EstadoTodosEnviosTableAdapter As SMSengine_cliente.ds_mensajesTableAdapters.estadoTodosEnviosTableAdapter
    Friend WithEvents dsMensajesTableAdapterManager As SMSengine_cliente.ds_mensajesTableAdapters.TableAdapterManager
    Friend WithEvents TabControlAdv1 As Syncfusion.Windows.Forms.Tools.TabControlAdv
    Friend WithEvents enviadosHoy As Syncfusion.Windows.Forms.Tools.TabPageAdv
    Friend WithEvents enviadosTodos As Syncfusion.Windows.Forms.Tools.TabPageAdv
    Friend WithEvents gridCargados As Syncfusion.WinForms.DataGrid.SfDataGrid
    Friend WithEvents SfDataGrid2 As Syncfusion.WinForms.DataGrid.SfDataGrid
    Private WithEvents RibbonConfigToolBar1 As C1.Win.C1Ribbon.RibbonConfigToolBar

    Friend WithEvents PlantillasBindingNavigatorConfig As BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As ToolStripSeparator
    Friend WithEvents btnGuardarPlantillas As ToolStripButton
    Friend WithEvents Ds_configuracion As SMSengine_cliente.ds_configuracion
    Friend WithEvents PlantillasBindingSourceConfig As BindingSource
    Friend WithEvents PlantillasTableAdapterConfig As SMSengine_cliente.ds_configuracionTableAdapters.plantillasTableAdapter
    Friend WithEvents IdTextBox As TextBox
    Friend WithEvents TextoTextBox As TextBox
    Friend WithEvents FechaDateTimePicker As DateTimePicker
    Friend WithEvents TipoTextBox As TextBox
    Friend WithEvents IdusuarioTextBox As TextBox
    Friend WithEvents dsConfiguracionTableAdapterManager As SMSengine_cliente.ds_configuracionTableAdapters.TableAdapterManager
    Friend WithEvents PlantillasBindingSource As BindingSource
    Friend WithEvents PlantillasTableAdapter As SMSengine_cliente.ds_plantillasTableAdapters.plantillasTableAdapter
    Friend WithEvents SplitContainer1 As SplitContainer
    Friend WithEvents RibbonGroup113 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents chk_guardarLog As C1.Win.C1Ribbon.RibbonCheckBox
    Friend WithEvents btn_abrirLog As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents gridMessagesIn As Syncfusion.WinForms.DataGrid.SfDataGrid
    Friend WithEvents gridPlantillas As Syncfusion.WinForms.DataGrid.SfDataGrid
    Private WithEvents RibbonApplicationMenu1 As C1.Win.C1Ribbon.RibbonApplicationMenu
    Private WithEvents textConnstring As C1.Win.C1Ribbon.RibbonTextBox
    Private WithEvents txt_archivo_excel As C1.Win.C1Ribbon.RibbonTextBox
    Private WithEvents txtBuscarPlantilla As C1.Win.C1Ribbon.RibbonTextBox
    Private WithEvents txt_archivo_excel1 As C1.Win.C1Ribbon.RibbonTextBox
    Private WithEvents txtListaSeleccionada As C1.Win.C1Ribbon.RibbonTextBox
    Friend WithEvents TabPageAdv1 As Syncfusion.Windows.Forms.Tools.TabPageAdv
    Friend WithEvents SfDataGrid3 As Syncfusion.WinForms.DataGrid.SfDataGrid
    Friend WithEvents VEnviosxHoraBindingSource As BindingSource
    Friend WithEvents VEnviosxHoraTableAdapter As SMSengine_cliente.ds_mensajesTableAdapters.vEnviosxHoraTableAdapter
End Class
