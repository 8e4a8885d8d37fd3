Partial Class Main
    Inherits System.Windows.Forms.Form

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
