Partial Class Main
    Inherits System.Windows.Forms.Form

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
        Me.GroupBox3.Controls.Add(Me.Button1)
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
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(4, 20)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(68, 43)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Eliminar duplicados"
        Me.Button1.UseVisualStyleBackColor = true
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

End Class
