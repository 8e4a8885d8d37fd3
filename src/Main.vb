' Partial Windows Forms class that holds the main window's shared state and its designer-created
' controls: table adapters for the message and template datasets, the current user id, counters
' used while importing numbers, and a flag for template selection. The ribbon buttons, flex grids,
' split panels and binding navigators declared here are exposed as WithEvents fields, so the other
' part of the partial class can attach handlers to them and read or write the same adapters and
' counters.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Dim at class level makes these adapters Private fields. They start as Nothing, so each must
    ''' be created before the form's code calls it.
    ''' </summary>
    Dim da_mensajes As ds_mensajesTableAdapters.messages2TableAdapter
    Dim da_mensajesNuevo As ds_mensajesTableAdapters.messagesNuevoTableAdapter
    Dim daMensajesIn As ds_mensajesTableAdapters.messagesInTableAdapter
    Dim daLogCarga As ds_mensajesTableAdapters.logCargadeDatosTableAdapter
    Dim daQueries As ds_mensajesTableAdapters.QueriesTableAdapter
    ''' <summary>
    ''' This is the Queries adapter of the templates dataset. It is a different type from daQueries,
    ''' which belongs to the messages dataset.
    ''' </summary>
    Dim qplantillas As ds_plantillasTableAdapters.QueriesTableAdapter
    ''' <summary>
    ''' An Integer field starts at 0 until it is assigned, so code that filters by user sees 0
    ''' before then.
    ''' </summary>
    Dim idusuario As Integer

    ''' <summary>
    ''' This adapter for lista_numeros is a separate instance from the designer-declared
    ''' Lista_numerosTableAdapter1 below, so each one needs its own connection setup.
    ''' </summary>
    Dim daListasNumeros As ds_plantillasTableAdapters.lista_numerosTableAdapter

    ''' <summary>
    ''' These counters start at 0 when the form is created and keep their values between imports
    ''' unless they are set again.
    ''' </summary>
    Private contErrores As Integer 'contiene el número de errores en la importacion de numeros
    Private contIgnorados As Integer
    Private contGridMensajes As Integer

    ''' <summary>
    ''' As a Boolean field it starts as False, so the first selection after the form opens is
    ''' handled normally.
    ''' </summary>
    Private ignorarSeleccionPlantilla As Boolean 'Tras guardar una plantilla, la siguiente selección en listPlantillas se ignora

#Region "COMPONENTS"

#Disable Warning IDE1006 ' Estilos de nombres
    ''' <summary>
    ''' The Hashtable stores keys and values as Object, so entries must be cast when they are read
    ''' back.
    ''' </summary>
    Private _styles As Hashtable
    ''' <summary>
    ''' In the designer pattern, non-visual components are added to this container so they are
    ''' disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events. Assigning a new object to a
    ''' field moves those handlers onto the new instance.
    ''' </summary>
    Friend WithEvents RibbonGroup1 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonButton2 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup2 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonGroup3 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents tabPlantillas As C1.Win.C1Command.C1DockingTabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblcaracteresGestPlantillas As System.Windows.Forms.Label
    Friend WithEvents btnBuscarPlantillas As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup5 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents btnMostrarTodasPlantillas As C1.Win.C1Ribbon.RibbonButton
    ''' <summary>
    ''' The TableAdapterManager coordinates saving changes across the ds_plantillas adapters in one
    ''' update.
    ''' </summary>
    Friend WithEvents dsPlantillasTableAdapterManager As SMSengine_cliente.ds_plantillasTableAdapters.TableAdapterManager
    Friend WithEvents RibbonGroup6 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonGroup8 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents abrirEjemplo_btn As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents RibbonGroup7 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents bt_cargar_lista As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents num_ignorarfilas1 As C1.Win.C1Ribbon.RibbonNumericBox
    ''' <summary>
    ''' A BindingNavigator moves through its BindingSource. Its count label and position box show
    ''' the current record and the total.
    ''' </summary>
    Friend WithEvents NavigatorListas As BindingNavigator
    Friend WithEvents btnNuevaLista As ToolStripButton
    Friend WithEvents BindingNavigatorCountItem1 As ToolStripLabel
    Friend WithEvents btnEliminarLista As ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator3 As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem1 As ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator4 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem1 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator5 As ToolStripSeparator
    Friend WithEvents btnGuardarListas As ToolStripButton
    Friend WithEvents txtIdLista As TextBox
    Friend WithEvents NombreTextBox As TextBox
    Friend WithEvents IdusuarioTextBox1 As TextBox
    Friend WithEvents TipoTextBox1 As TextBox
    Friend WithEvents ListasTableAdapter1 As ds_plantillasTableAdapters.listasTableAdapter
    Friend WithEvents C1FlexGrid4 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents C1SplitContainer1 As C1.Win.C1SplitContainer.C1SplitContainer
    Friend WithEvents C1SplitterPanel1 As C1.Win.C1SplitContainer.C1SplitterPanel
    Friend WithEvents Lista_numerosTableAdapter1 As SMSengine_cliente.ds_plantillasTableAdapters.lista_numerosTableAdapter
    Friend WithEvents RibbonGroup9 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents RibbonButton3 As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents C1SplitterPanel2 As C1.Win.C1SplitContainer.C1SplitterPanel
    Friend WithEvents C1FlexGrid5 As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents IdTextBox2 As TextBox
    Friend WithEvents IdlistaTextBox As TextBox
    Friend WithEvents TelefonoTextBox As TextBox
    Friend WithEvents miniToolStrip As BindingNavigator
    Friend WithEvents BindingNavigatorMoveFirstItem2 As ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem2 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator6 As ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem2 As ToolStripTextBox
    Friend WithEvents BindingNavigatorCountItem2 As ToolStripLabel
    Friend WithEvents BindingNavigatorSeparator7 As ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem2 As ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem2 As ToolStripButton
    Friend WithEvents BindingNavigatorSeparator8 As ToolStripSeparator
    Friend WithEvents btnNuevoListasNumeros As ToolStripButton
    Friend WithEvents btnEliminarListasNumeros As ToolStripButton
    Friend WithEvents btnGuardarListasnumeros As ToolStripButton
    ''' <summary>
    ''' The form declares three binding navigators in this block, each with its own set of buttons,
    ''' so a handler only applies to the navigator whose items it names.
    ''' </summary>
    Friend WithEvents BindingNavigator3 As BindingNavigator
    Friend WithEvents NavigatorListasNumeros As BindingNavigator
    ''' <summary>
    ''' This field is distinct from btnNuevoListasNumeros, so event handlers bound to one button do
    ''' not apply to the other.
    ''' </summary>
    Friend WithEvents btnNuevoListasNumeros1 As ToolStripButton
#Enable Warning IDE1006 ' Estilos de nombres

#End Region

End Class
