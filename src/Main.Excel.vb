' Turns a loaded worksheet into a list of text messages, and moves sheet data into C1FlexGrid
' controls and back. MezclarTextoyExcel walks the sheet row by row and builds each message from
' the typed text, its <columnaN> placeholders or a chosen message column. When asked, it checks
' phone, date and length, then fills the preview, send and error grids while counting in the form
' fields contGridMensajes, contErrores and contIgnorados. VistaPreviaHoja copies only values from
' the first rows. LoadSheet copies sizes, visibility, styles and all values, with StyleFromExcel
' turning each Excel style into a grid style cached in _styles. SaveSheet goes the other way,
' writing grid sizes, values and styles into a sheet.
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports C1.C1Excel
Imports C1.Win.C1FlexGrid

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One log shared by every Main instance; MezclarTextoyExcel writes the errors it catches here.
    ''' </summary>
    Private Shared log As New ApplicationLogFile

#Region "Mezclar texto y excel"

    ''' <summary>
    ''' Returns True only when at least one row reaches the end of the loop. An empty typed text
    ''' with neither mode checked, no usable rows, or any exception gives False. The flex argument
    ''' is only resized; all values are read from sheet.
    ''' </summary>
    Private Function MezclarTextoyExcel(ByVal flex As C1FlexGrid, ByVal sheet As XLSheet,
                                        ByVal fixedCells As Boolean) As Boolean


        'En flex esta el excel cargado, en sheet el mensaje a enviar.
        'Para cada celda que contiene una referencia, tengo que mezclarla con la hoja cargada
        Dim contadorFilas As Integer
        Dim contadorColumnas As Int32
        ' First 0-based sheet row to read; rows before it are never visited, so they are not
        ' counted as ignored.
        Dim filaIgnorada As Int32

        Dim cellTelefono As XLCell
        Dim cellColumna As XLCell
        ' Assigned only when a scheduled date is needed; it is read later by the date check and by
        ' both output grids.
        Dim cellFecha As XLCell = Nothing
        Dim textoFinal As String
        Dim nombreColumna As String = String.Empty
        Dim valorPlantilla As String = String.Empty

        Dim fechaDate As DateTime


        Dim Telefono As String
        Dim MensajeRecortado As String
        Dim fechaDatetime As DateTime

        ' The numeric boxes are 1-based and sheet indexes are 0-based: a box showing 3 reads sheet
        ' column 2.
        Dim columnaTelefono As Integer = CInt(Me.num_columnaTelefonos.Value - 1)
        Dim columnaFecha As Integer = CInt(Me.num_columnaFechas.Value - 1)
        Dim columnamensaje As Integer = CInt(Me.num_columnamensajes.Value - 1)


        ' Define the formats you need here, if you have a preferred format, place it at the top of the list
        '(these are some samples you can adjust to your liking):
        Dim expectedFormats As String() = New String() {"d/MM/yyyy", "dd/MM/yyyy", "dd/M/yyyy", "d/M/yyyy", "d-MM-yyyy", "dd-MM-yyyy", "dd-M-yyyy", "d-M-yyyy"}
        ' Declared outside the row loop, so its value carries over between rows and stays 0 unless
        ' the PYME branch runs.
        Dim longitudConEmpresa As Int32 = 0

        ' The preview grid is sized from the setting first; its row count later caps which sheet
        ' rows get previewed.
        grid_previewMensajes.Rows.Count = My.Settings.limite_filas_pruebas
        Try

            ' Used as the starting sheet row index, so a value of 1 skips sheet row 0.
            If (Me.num_ignorarfilas.Value > 0) Then
                filaIgnorada = CInt(Me.num_ignorarfilas.Value)
            Else
                filaIgnorada = 0
            End If


            ' The fixed-row count comes from _flex_excel, not from the flex argument. Example: a
            ' 20-row sheet and 1 fixed row make flex 21 rows, so the loop runs to index 20.
            Dim filas_fijas As Integer = _flex_excel.Rows.Fixed
            ' Counters restart on every call; contGridMensajes starts at 1 because row 0 of the
            ' output grids holds captions.
            Me.contGridMensajes = 1
            Me.contErrores = 0
            Me.contIgnorados = 0
            flex.Rows.Count = sheet.Rows.Count + filas_fijas

            ' With either box checked the run goes on even if the typed text is empty, so rows may
            ' still yield empty messages.
            If Not (chkUsarPlantilla.Checked) And Not (chkUsarColumna.Checked) Then
                If txtTextoMensaje.Text.Length = 0 Then
                    MessageBox.Show("Escriba un texto para generar", "Mensaje vacío", MessageBoxButtons.OK)
                    Return False
                End If
            End If

            For contadorFilas = filaIgnorada To flex.Rows.Count - 1
                textoFinal = txtTextoMensaje.Text
                'leemos datos del .xls
                cellTelefono = sheet.GetCell(contadorFilas, columnaTelefono)

                ' Rows without a phone cell are skipped without counting as errors or as ignored
                ' rows.
                If IsNothing(cellTelefono) Then
                    Continue For
                End If

                ' In send-now mode the date column is never read, and fechaDatetime is assigned
                ' only here.
                If (chk_enviarahora.Checked = True) Then
                    fechaDatetime = Now.Date
                Else

                    cellFecha = sheet.GetCell(contadorFilas, columnaFecha)
                End If

                If Not (Me.chkUsarColumna.Checked) Then

                    ' Sheet column N (0-based) fills <columnaN+1>, so column 0 fills <columna1>,
                    ' matching the "Columna 1" header from VistaPreviaHoja. The closing '>' keeps
                    ' <columna1> from matching inside <columna10>.
                    For contadorColumnas = 0 To sheet.Columns.Count - 1
                        nombreColumna = "<columna" & (contadorColumnas + 1).ToString & ">"

                        cellColumna = sheet.GetCell(contadorFilas, contadorColumnas)
                        If Not (cellColumna Is Nothing) Then

                            ' Values matching one of the day/month/year patterns are rewritten
                            ' zero-padded as dd/MM/yyyy, so a d-M-yyyy value ends up with slashes
                            ' and two-digit day and month. Other values go in through ToString,
                            ' and a missing cell or value becomes empty.
                            If (DateTime.TryParseExact(cellColumna.Value, expectedFormats, CultureInfo.InvariantCulture, System.Globalization.DateTimeStyles.AllowWhiteSpaces, fechaDate)) Then
                                valorPlantilla = fechaDate.ToString("dd/MM/yyyy")

                            Else


                                If Not (cellColumna.Value Is Nothing) Then
                                    valorPlantilla = cellColumna.Value.ToString
                                Else
                                    valorPlantilla = String.Empty
                                End If

                            End If
                        Else
                            valorPlantilla = ""
                        End If

                        textoFinal = textoFinal.Replace(nombreColumna, valorPlantilla)

                    Next
                Else

                    ' In column mode the whole message is that cell's value, and no placeholders
                    ' are replaced. A missing cell leaves the text empty.
                    cellColumna = sheet.GetCell(contadorFilas, columnamensaje)
                    textoFinal = If(cellColumna Is Nothing, String.Empty, cellColumna.Value)

                End If

                If (My.Settings.licVersion = "PYME") Then
                    ' Length after the company name is appended with one space, measured before
                    ' Trim. Example: a 150-character text and a 10-character name give 161. Only
                    ' this branch sets longitudConEmpresa, and the length check below uses it.
                    longitudConEmpresa = textoFinal.Length + My.Settings.Empresa.ToString.Length + 1
                    textoFinal = textoFinal.Trim & " " & My.Settings.Empresa
                End If


                'Preparamos los mensajes
                ' Stays the full text unless the length check below shortens it.
                MensajeRecortado = textoFinal

                ' Raw phone value; it is used unchanged unless the verification below is on and
                ' cleans it.
                Telefono = cellTelefono.Value


                ' Every check sits under this box; with it unchecked, no row is dropped for phone
                ' or date and no text is shortened.
                If chkVerificarDatos.Checked = True Then

                    ' Once 50 errors are recorded, the remaining rows skip every check and pass
                    ' through as they are.
                    If Me.contErrores < 50 Then
                        If Not (cellTelefono Is Nothing) Then
                            Telefono = cellTelefono.Value
                            Dim telefonoOriginal As String = cellTelefono.Value

                            ' Strips every non-digit, e.g. "+34 600-12" becomes "3460012". Any
                            ' change in length is logged as a correction, and a phone that ends up
                            ' empty drops the row.
                            Telefono = Regex.Replace(Telefono, "[^\d]+", "")
                            If (telefonoOriginal.Length <> Telefono.Length) Then

                                contErrores += 1
                                ' Errors go in column 1 at the row equal to the running error
                                ' count, so the first error lands on row 1 under the captions.
                                grid_errores.Item(contErrores, 1) = "Error fila:" & contadorFilas + 1 & " Teléfono incorrecto, se limpiaron caracteres. Teléfono Original:" & telefonoOriginal & " Corregido:" & Telefono
                                If Telefono.Length = 0 Then
                                    contIgnorados += 1
                                    Continue For
                                End If

                            End If
                            ' Catches a phone cell that was empty from the start; one emptied by
                            ' cleaning has already left at the check above.
                            If Telefono.Length = 0 Then
                                contIgnorados += 1
                                contErrores += 1
                                grid_errores.Item(contErrores, 1) = "Error fila:" & contadorFilas + 1 & " Sin numero de telefono para esta fila. Teléfono Original:" & telefonoOriginal & " Corregido:" & Telefono
                                Continue For
                            End If
                        End If

                        If Not (Me.chk_enviarahora.Checked) Then
                            ' A missing date cell counts as an invalid date. IsDate uses the
                            ' current culture, unlike the template dates above. An invalid date
                            ' drops the row.
                            If cellFecha Is Nothing OrElse Not (IsDate(cellFecha.Value)) Then
                                contErrores += 1
                                ' With no date cell, cellFecha?.Text is Nothing, so the message
                                ' just ends after the colon.
                                grid_errores.Item(contErrores, 1) = "Error en fila:" & (contadorFilas + 1).ToString & " - Fecha invalida:" & cellFecha?.Text
                                contIgnorados += 1
                                Continue For
                            End If

                        End If

                        ' The shortened text goes to both grids while textoFinal keeps the full
                        ' text; a PYME length of 161 against a limit of 160 is shortened here.
                        If (longitudConEmpresa > My.Settings.limiteTextoMensaje) Then
                            MensajeRecortado = recortarTexto(textoFinal)
                            contErrores += 1
                            grid_errores.Item(contErrores, 1) = "Error en fila:" & contadorFilas + 1 & " - Texto demasiado largo, se recortó :" & (textoFinal.Length + My.Settings.Empresa.ToString.Length + 1 - My.Settings.limiteTextoMensaje).ToString & " caracteres"
                        End If

                    End If

                End If

                ' Preview is bounded by the sheet row index, not the message counter: with a
                ' preview grid of 10 rows only sheet rows 0 to 8 are shown, each placed at row
                ' contGridMensajes.
                If contadorFilas < grid_previewMensajes.Rows.Count - 1 Then
                    Me.grid_previewMensajes.Item(contGridMensajes, 0) = Me.contGridMensajes

                    If (Me.chk_enviarahora.Checked) Then
                        ' The preview shows today's short date in send-now mode, otherwise the
                        ' date cell's display text.
                        Me.grid_previewMensajes.Item(contGridMensajes, 1) = Now.ToShortDateString
                    Else
                        Me.grid_previewMensajes.Item(contGridMensajes, 1) = cellFecha?.Text
                    End If

                    Me.grid_previewMensajes.Item(contGridMensajes, 2) = Telefono
                    Me.grid_previewMensajes.Item(contGridMensajes, 3) = MensajeRecortado
                End If


                ' Messages beyond the send grid's row count are counted but not stored, since
                ' contGridMensajes still increases below.
                If Me.contGridMensajes < grid_mensajesparaenviar.Rows.Count Then
                    Me.grid_mensajesparaenviar.Item(contGridMensajes, 0) = Me.contGridMensajes
                    If (Me.chk_enviarahora.Checked) Then
                        ' fechaDatetime holds today's date at midnight, set earlier in this row's
                        ' send-now branch.
                        Me.grid_mensajesparaenviar.Item(contGridMensajes, 1) = fechaDatetime.ToShortDateString
                    Else
                        Me.grid_mensajesparaenviar.Item(contGridMensajes, 1) = cellFecha?.Text
                    End If

                    Me.grid_mensajesparaenviar.Item(contGridMensajes, 2) = Telefono
                    Me.grid_mensajesparaenviar.Item(contGridMensajes, 3) = MensajeRecortado
                End If

                ' Only rows that survive every Continue For reach here, so contGridMensajes - 1 is
                ' the number of generated messages.
                Me.contGridMensajes += 1

            Next

            If Me.contErrores > 0 Then
                ' Each error row gets its number in the first column; row 0 keeps the captions.
                For i As Integer = 1 To contErrores
                    grid_errores.Item(i, 0) = i
                Next
                ' Each text is copied to a second label so both label pairs always show the same
                ' counts.
                Me.lblErrores.Text = "Se encontraron " & contErrores.ToString & " errores en la carga"
                Me.lblErrores2.Text = Me.lblErrores.Text
                Me.lblIgnorados.Text = "Se ignoraron " & contIgnorados.ToString & " filas con errores"
                Me.lblIgnorados2.Text = Me.lblIgnorados.Text

                pnl_notificError.Visible = True
            Else

                Me.lblErrores2.Text = String.Empty
                Me.lblErrores.Text = String.Empty
                Me.lblIgnorados.Text = String.Empty
                Me.lblIgnorados2.Text = String.Empty

                pnl_notificError.Visible = False
            End If

            ' Captions and column widths are set after filling so the widths fit the new content.
            Me.grid_mensajesparaenviar.Cols(1).Caption = "Fecha"
            Me.grid_mensajesparaenviar.Cols(2).Caption = "Telefono"
            Me.grid_mensajesparaenviar.Cols(3).Caption = "Mensaje"

            Me.grid_previewMensajes.Cols(1).Caption = "Fecha"
            Me.grid_previewMensajes.Cols(2).Caption = "Telefono"
            Me.grid_previewMensajes.Cols(3).Caption = "Mensaje"

            grid_mensajesparaenviar.AutoSizeCol(1)
            grid_mensajesparaenviar.AutoSizeCol(2)
            grid_mensajesparaenviar.AutoSizeCol(3)

            grid_previewMensajes.AutoSizeCol(1)
            grid_previewMensajes.AutoSizeCol(2)
            grid_previewMensajes.AutoSizeCol(3)


            grid_errores.AutoSizeCol(1)
            grid_mensajesparaenviar.Refresh()
            grid_previewMensajes.Refresh()
            grid_errores.Refresh()
            ' With no generated message the counter is still 1, lblCargados keeps its old text and
            ' False is returned.
            If contGridMensajes > 1 Then

                lblCargados.Text = "Se generaron " & (contGridMensajes - 1) & " mensajes para enviar"
                lblCargados2.Text = lblCargados.Text

                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            ' The reported line is the message counter at the failure, which is the next output
            ' row, not the sheet row.
            Dim str As String = "Error: Mezcla texto y excel " & vbNewLine & " Error en linea: " & contGridMensajes.ToString & vbNewLine & " Mensaje de error " & ex.Message
            MessageBox.Show(str, "Error: Mezcla texto y excel", MessageBoxButtons.OK, MessageBoxIcon.Error)

            log.WriteErrorToLog(str)

            Return False
        End Try

    End Function

#End Region

    ''' <summary>
    ''' Quick preview: sizes flex to the whole sheet but copies only values, with no styles or
    ''' sizes, for at most about the first hundred rows.
    ''' </summary>
    Private Sub VistaPreviaHoja(ByVal flex As C1FlexGrid, ByVal sheet As XLSheet, ByVal fixedCells As Boolean)

        Dim filas_fijas As Integer = flex.Rows.Fixed
        Dim columnas_fijas As Integer = flex.Cols.Fixed
        ' Last 0-based row to copy: a 150-row sheet keeps 100, copying rows 0 to 100; a 50-row
        ' sheet gives 49, copying rows 0 to 49; below 10 rows it becomes the row count itself.
        Dim total_filas As Integer = 100

        If (total_filas > sheet.Rows.Count) Then
            total_filas = sheet.Rows.Count - 1
        End If

        flex.Rows.Count = sheet.Rows.Count + filas_fijas
        flex.Cols.Count = sheet.Columns.Count + columnas_fijas

        'here use the limit to show
        If sheet.Rows.Count < 10 Then
            total_filas = sheet.Rows.Count
        End If

        'Setting row headers
        If fixedCells Then
            ' Headers need both a fixed row and a fixed column; row numbers stop at total_filas,
            ' and columns get 1-based "Columna N" captions.
            If filas_fijas > 0 AndAlso columnas_fijas > 0 Then
                flex.Styles.Fixed.TextAlign = TextAlignEnum.CenterCenter
                For i As Integer = 1 To total_filas
                    flex.Item(i, 0) = i
                Next

                'set column header
                For i As Integer = 1 To flex.Cols.Count - 1
                    flex.Item(0, i) = "Columna " & i.ToString
                Next
            End If
        End If

        'Loading data
        For i As Integer = 0 To total_filas
            For j As Integer = 0 To sheet.Columns.Count - 1
                ' Missing cells are skipped and keep whatever the grid cell held; values are
                ' shifted past the fixed rows and columns.
                Dim cell As XLCell = sheet.GetCell(i, j)
                If cell Is Nothing Then Continue For


                flex.Item(i + filas_fijas, j + columnas_fijas) = cell.Value
            Next

        Next

    End Sub

    ''' <summary>
    ''' Copies the whole sheet into flex: default font and sizes, each row's and column's size,
    ''' visibility and style, then every cell value.
    ''' </summary>
    Private Sub LoadSheet(ByVal flex As C1FlexGrid, ByVal sheet As XLSheet, ByVal fixedCells As Boolean)

        Dim filas_fijas As Integer = flex.Rows.Fixed
        Dim columnas_fijas As Integer = flex.Cols.Fixed

        flex.Rows.Count = sheet.Rows.Count + filas_fijas
        flex.Cols.Count = sheet.Columns.Count + columnas_fijas

        ' Row numbers from 1 and Excel letter headers are written only when fixedCells is set and
        ' the grid has both a fixed row and a fixed column.
        If fixedCells Then
            If filas_fijas > 0 AndAlso columnas_fijas > 0 Then
                flex.Styles.Fixed.TextAlign = TextAlignEnum.CenterCenter
                For i As Integer = 1 To flex.Rows.Count - 1
                    flex.Item(i, 0) = i
                Next
                For i As Integer = 1 To flex.Cols.Count - 1
                    ' Letter captions as in Excel: column 1 shows "A", column 27 "AA".
                    flex.Item(0, i) = String.Format("{0}{1}", If(i > 26, Chr(&H40 + (i - 1) \ 26), ""), Chr(&H41 + (i - 1) Mod 26))
                Next
            End If
        End If
        flex.Font = sheet.Book.DefaultFont
        ' Excel sizes are in twips; C1XLBook converts them to the pixels the grid uses.
        flex.Rows.DefaultSize = C1XLBook.TwipsToPixels(sheet.DefaultRowHeight)
        flex.Cols.DefaultSize = C1XLBook.TwipsToPixels(sheet.DefaultColumnWidth)
        ' Fresh style cache for this load, filled by StyleFromExcel so rows and columns sharing
        ' one Excel style share one grid style.
        Me._styles = New Hashtable()

        For i As Integer = 0 To sheet.Rows.Count - 1
            Dim row As Row = flex.Rows(i + filas_fijas)
            Dim xlRow As XLRow = sheet.Rows(i)

            ' A negative height leaves the row at the grid default with no visibility or style
            ' copied; columns below follow the same rule for width.
            If xlRow.Height >= 0 Then
                row.Height = C1XLBook.TwipsToPixels(xlRow.Height)
                row.Visible = xlRow.Visible
                Dim style As CellStyle = StyleFromExcel(flex, xlRow.Style)
                If style IsNot Nothing Then
                    row.Style = style
                End If
            End If
        Next

        For i As Integer = 0 To sheet.Columns.Count - 1
            Dim col As Column = flex.Cols(i + columnas_fijas)
            Dim xlCol As XLColumn = sheet.Columns(i)
            If xlCol.Width >= 0 Then
                col.Width = C1XLBook.TwipsToPixels(xlCol.Width)
                col.Visible = xlCol.Visible
                Dim style As CellStyle = StyleFromExcel(flex, xlCol.Style)
                If style IsNot Nothing Then
                    col.Style = style
                End If
            End If
        Next

        ' Only values are copied per cell; styles come solely from the row and column styles set
        ' above.
        For i As Integer = 0 To sheet.Rows.Count - 1
            For j As Integer = 0 To sheet.Columns.Count - 1
                Dim xlCell As XLCell = sheet.GetCell(i, j)
                If xlCell Is Nothing Then Continue For
                flex.Item(i + filas_fijas, j + columnas_fijas) = xlCell.Value
            Next
        Next

    End Sub

    ''' <summary>
    ''' Maps an Excel style to a grid CellStyle. It returns Nothing for no style and reuses the
    ''' cached style when the same XLStyle was seen since _styles was last reset by LoadSheet or
    ''' SaveSheet.
    ''' </summary>
    Private Function StyleFromExcel(ByVal flex As C1FlexGrid, ByVal style As XLStyle) As CellStyle
        If style Is Nothing Then Return Nothing
        If Me._styles.Contains(style) Then
            Return DirectCast(_styles(style), CellStyle)
        Else
            ' New grid styles are named by the cache size, "0", "1" and so on, so names within one
            ' load are distinct.
            Dim cs As CellStyle = flex.Styles.Add(_styles.Count.ToString())
            If style.Font IsNot Nothing Then cs.Font = style.Font

            ' Transparent colors are treated as unset and leave the grid's own colors.
            If style.ForeColor <> Drawing.Color.Transparent Then
                cs.ForeColor = style.ForeColor
            End If

            If style.BackColor <> Drawing.Color.Transparent Then
                cs.BackColor = style.BackColor
            End If
            ' Only rotations of exactly 90 and 180 map to a text direction; any other angle is
            ' left as it is.
            If (style.Rotation = 90) Then cs.TextDirection = TextDirectionEnum.Up
            If (style.Rotation = 180) Then cs.TextDirection = TextDirectionEnum.Down

            ' Alignment and word wrap are copied only for styles with a number format, whose Excel
            ' syntax is translated to .NET syntax; a style without a format keeps the grid's
            ' default alignment.
            If style.Format IsNot Nothing AndAlso Not style.Format.Length = 0 Then
                cs.Format = C1.C1Excel.XLStyle.FormatXLToDotNet(style.Format)

                ' Each horizontal alignment pairs with top or center vertically, and any other
                ' vertical value falls back to bottom.
                Select Case style.AlignHorz
                    Case XLAlignHorzEnum.Left
                        cs.WordWrap = style.WordWrap
                        Select Case style.AlignVert
                            Case XLAlignVertEnum.Top

                                cs.TextAlign = TextAlignEnum.LeftTop
                                Exit Select

                            Case XLAlignVertEnum.Center

                                cs.TextAlign = TextAlignEnum.LeftCenter
                                Exit Select

                            Case Else
                                cs.TextAlign = TextAlignEnum.LeftBottom
                                Exit Select
                        End Select

                        Exit Select

                    Case XLAlignHorzEnum.Right
                        cs.WordWrap = style.WordWrap
                        Select Case style.AlignVert
                            Case XLAlignVertEnum.Top

                                cs.TextAlign = TextAlignEnum.RightTop
                                Exit Select

                            Case XLAlignVertEnum.Center

                                cs.TextAlign = TextAlignEnum.RightCenter
                                Exit Select

                            Case Else
                                cs.TextAlign = TextAlignEnum.RightBottom
                                Exit Select
                        End Select

                        Exit Select

                    Case XLAlignHorzEnum.Center
                        cs.WordWrap = style.WordWrap
                        Select Case style.AlignVert
                            Case XLAlignVertEnum.Top

                                cs.TextAlign = TextAlignEnum.CenterTop
                                Exit Select

                            Case XLAlignVertEnum.Center

                                cs.TextAlign = TextAlignEnum.CenterCenter
                                Exit Select

                            Case Else
                                cs.TextAlign = TextAlignEnum.CenterBottom
                                Exit Select
                        End Select

                        Exit Select

                    ' Any other horizontal alignment maps to the grid's General alignments.
                    Case Else
                        cs.WordWrap = style.WordWrap
                        Select Case style.AlignVert
                            Case XLAlignVertEnum.Top

                                cs.TextAlign = TextAlignEnum.GeneralTop
                                Exit Select

                            Case XLAlignVertEnum.Center

                                cs.TextAlign = TextAlignEnum.GeneralCenter
                                Exit Select

                            Case Else
                                cs.TextAlign = TextAlignEnum.GeneralBottom
                                Exit Select
                        End Select
                        Exit Select
                End Select
            End If
            ' Cached so later rows and columns carrying this XLStyle reuse cs instead of adding
            ' another grid style.
            Me._styles.Add(style, cs)
            Return cs
        End If
    End Function

    ''' <summary>
    ''' Writes flex into sheet: default font and sizes, then each row's and column's size,
    ''' visibility and style, then each cell's value and style converted through StyleFromFlex.
    ''' </summary>
    Private Sub SaveSheet(ByVal flex As C1FlexGrid, ByVal sheet As XLSheet, ByVal fixedCells As Boolean)

        Dim filas_fijas As Integer = flex.Rows.Fixed
        Dim columnas_fijas As Integer = flex.Cols.Fixed
        ' With fixedCells set, the header rows and columns are written too, as ordinary sheet
        ' cells from row and column 0.
        If fixedCells Then
            filas_fijas = 0
            columnas_fijas = 0
        End If
        ' Last 0-based sheet index to fill: a grid of 11 rows with 1 fixed row gives 9, so sheet
        ' rows 0 to 9 receive data.
        Dim rowCount As Integer = flex.Rows.Count - filas_fijas - 1
        Dim colCount As Integer = flex.Cols.Count - columnas_fijas - 1
        ' An empty grid leaves the sheet untouched.
        If rowCount < 0 OrElse colCount < 0 Then Return

        ' With rowCount 9 and colCount 4 the sheet reaches 10 rows and 5 columns, so the Rows and
        ' Columns lookups below stay in range.
        Dim cell As XLCell = sheet(rowCount, colCount) 'ensure sheet size


        sheet.Book.DefaultFont = flex.Font
        ' Pixel sizes are converted back to the twips Excel stores.
        sheet.DefaultRowHeight = C1XLBook.PixelsToTwips(flex.Rows.DefaultSize)
        sheet.DefaultColumnWidth = C1XLBook.PixelsToTwips(flex.Cols.DefaultSize)
        ' Starts a new _styles table, so entries cached by an earlier LoadSheet do not carry over.
        Me._styles = New Hashtable()

        For i As Integer = filas_fijas To flex.Rows.Count - 1
            Dim row As Row = flex.Rows(i)
            Dim xlRow As XLRow = sheet.Rows(i - filas_fijas)
            ' Rows with a negative height, and likewise columns with a negative width, keep the
            ' sheet's defaults.
            If row.Height >= 0 Then
                xlRow.Height = C1XLBook.PixelsToTwips(row.Height)
                xlRow.Visible = row.Visible
                Dim style As XLStyle = StyleFromFlex(row.Style)
                If style IsNot Nothing Then
                    xlRow.Style = style
                End If
            End If
        Next

        For i As Integer = columnas_fijas To flex.Cols.Count - 1
            Dim col As Column = flex.Cols(i)
            Dim xlCol As XLColumn = sheet.Columns(i - columnas_fijas)
            If col.Width >= 0 Then
                xlCol.Width = C1XLBook.PixelsToTwips(col.Width)
                xlCol.Visible = col.Visible
                Dim style As XLStyle = StyleFromFlex(col.Style)
                If style IsNot Nothing Then
                    xlCol.Style = style
                End If
            End If
        Next

        For i As Integer = filas_fijas To flex.Rows.Count - 1
            For j As Integer = columnas_fijas To flex.Cols.Count - 1
                cell = sheet(i - filas_fijas, j - columnas_fijas)
                cell.Value = flex.Item(i, j)
                ' Each cell's grid style is converted; when StyleFromFlex returns Nothing the
                ' sheet cell keeps its current style.
                Dim style As XLStyle = StyleFromFlex(flex.GetCellStyle(i, j))
                If style IsNot Nothing Then
                    cell.Style = style
                End If
            Next
        Next
    End Sub

End Class
