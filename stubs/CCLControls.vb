' Small working replacement for the CCL grid control library (namespaces CCLControls, CCLControls.Controls and
' CCL.Core), which can't be had here. Only the members the program uses: a paged grid (a DataGridView, a
' BindingSource and a bar with previous, next, "page n of m" and the total rows), its interface, message boxes,
' an Excel export written with ClosedXML, and the base form. Settings the designers make are kept and do nothing.
Imports System.IO
Imports CCLControls.Controls

Namespace CCLControls

    ''' <summary>
    ''' Hosts a read-only DataGridView over a BindingSource, with a bar below holding previous and
    ''' next buttons and the page and row labels. A form adds its columns with AgregarColumnas, then
    ''' passes the rows and the total count to DataSource, which turns a list into a DataTable built
    ''' from its items' public properties and binds it. The page buttons and a header click only
    ''' move Pagina or Orden and raise CCLConsultarDatos, so a handler can read
    ''' CCLPaginacionRegistroInicial and CCLOrdenamiento, fetch that page and call DataSource again.
    ''' For example, 45 rows at 20 a page give (45 + 19) \ 20 = 3 pages, and 0 rows still show one
    ''' page.
    ''' </summary>
    Public Interface CCLIDatagridControl
        Sub LoadColumnas()
        Sub LoadDatos(Initialize As Boolean)
        Sub LoadDetalleColumnasTipoComboBox()
        Sub LoadBotonesPersonalizados()
    End Interface

    Public Class CCLDatagridControl
        Inherits UserControl

        Public Enum TipoDeAccesoADatos
            DatosGeneradosManualmente
            LazyLoad
            SinPaginacion
        End Enum

        Public Enum TipoAdicionColumnas
            agregarEnUltimaPosicionYGenerarAutomaticamenteOrdenPresentacion
            PorAgregarColumnas
            ColumnasSeleccionadas
        End Enum

        Public Enum TipoAdicion
            FilaEnBlanco
            AdicionDeRegistrosPorDialogo
            Formulario
        End Enum

        Public Enum TipoEdicion
            EnGrilla
            EnDialogo
            Formulario
        End Enum

        Public Enum TipoDeModificacionActual
            Navegacion
            LecturaYEscritura
            Buscando
        End Enum

        ' Raised when the user clicks a column header or changes the page: the form reloads the rows.
        Public Event CCLConsultarDatos(dtgControl As CCLDatagridControl)

        Private WithEvents Grilla As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True,
            .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .AutoGenerateColumns = False,
            .SelectionMode = DataGridViewSelectionMode.FullRowSelect}
        Private WithEvents BtnAnterior As New ToolStripButton("<")
        Private WithEvents BtnSiguiente As New ToolStripButton(">")
        Private ReadOnly LblPagina As New ToolStripLabel()
        Private ReadOnly LblTotal As New ToolStripLabel()
        Private Pagina As Long = 1
        Private Orden As String

        Public ReadOnly Property BindingSource As New System.Windows.Forms.BindingSource()
        Public ReadOnly Property CCLBotonAgregar As New ToolStripButton()
        Public ReadOnly Property CCLBotonEditar As New ToolStripButton()
        Public ReadOnly Property CCLBotonEliminar As New ToolStripButton()
        Public Property CCLPaginacionCantidadRegistros As Long = 20
        Public Property CantidadTotalFilasEstimadas As Long

        ' Set by the designers; kept only.
        Public Property CCLAvanzarConEnterEnGrilla As Boolean
        Public Property CCLColorFondoTotales As Color
        Public Property CCLColorGrillaEdicion As Color
        Public Property CCLColorGrillaSoloLectura As Color
        Public Property CCLColorLetraTotales As Color
        Public Property CCLContexto As Object
        Public Property CCLEditarConDobleClic As Boolean
        Public Property CCLHabilitarAgrupacion As Boolean
        Public Property CCLLayoutType As Object
        Public Property CCLModoDeAccesoADatos As TipoDeAccesoADatos
        Public Property CCLOrdenamientoById As String
        Public Property CCLOrdenamientoColumna As String
        Public Property CCLPanelEncabezado As Panel
        Public Property CCLPanelEncabezadoVisible As Boolean
        Public Property CCLPermiteAgregar As Boolean
        Public Property CCLPermiteCambiarTamanoFila As Boolean
        Public Property CCLPermiteEditar As Boolean
        Public Property CCLPermiteEliminar As Boolean
        Public Property CCLPermiteExportar As Boolean
        Public Property CCLPermiteExportarExcel As Boolean
        Public Property CCLPermiteGrafico As Boolean
        Public Property CCLPermiteVisualizarColumnas As Boolean
        Public Property CCLPermiteVisualizarOrdenamiento As Boolean
        Public Property CCLPermiteVisualizarVer As Boolean
        Public Property CCLReInicializarColumnasAlRefrescar As Boolean
        Public Property CCLSeleccionMultiple As Boolean
        Public Property CCLTipoAdicionColumnas As TipoAdicionColumnas
        Public Property CCLTipoDeAdicion As TipoAdicion
        Public Property CCLTipoDeEdicion As TipoEdicion
        Public Property CCLTipoSeleccion As DataGridViewSelectionMode
        Public Property CCLTituloAgregar As String
        Public Property CCLTituloEdicion As String
        Public Property CCLTituloEliminar As String
        Public Property CCLTituloVer As String
        Public Property CCLVerColumnasCantidadMaxima As Integer
        Public Property CCLverColumnasVisualizarTodas As Boolean
        Public Property CCLVisualizarArchivoDeExcel As Boolean
        Public Property CeldaConError As Boolean
        Public Property ConfimandoCambios As Boolean
        Public Property Filtro As String
        Public Property MensajeError As String
        Public Property TipoModificacionActual As TipoDeModificacionActual

        Public Sub New()
            Me.Controls.Add(Grilla)
            Dim barra As New ToolStrip() With {.Dock = DockStyle.Bottom, .GripStyle = ToolStripGripStyle.Hidden}
            barra.Items.AddRange({BtnAnterior, LblPagina, BtnSiguiente, LblTotal}) ' Mono paints no items given to the constructor
            Me.Controls.Add(barra)
            MostrarPagina()
        End Sub

        ' Adds a column bound to the field. Arguments 5 to 25 are accepted and ignored; they are named by position.
        Public Sub AgregarColumnas(campo As String, titulo As String, visible As Boolean, tipo As Type,
                                   Optional tipoCampo As TipoCampoDataGridView = TipoCampoDataGridView.TextBox,
                                   Optional b6 As Boolean = False, Optional b7 As Boolean = False, Optional b8 As Boolean = False,
                                   Optional ordenColumna As TipoOrden = TipoOrden.Ninguno, Optional b10 As Boolean = False,
                                   Optional b11 As Boolean = False, Optional ancho As Integer = 100,
                                   Optional letra As TipoDeLetra = TipoDeLetra.Normal, Optional i14 As Integer = 0,
                                   Optional b15 As Boolean = False, Optional b16 As Boolean = False,
                                   Optional s17 As String = "", Optional s18 As String = "", Optional formato As String = "",
                                   Optional b20 As Boolean = False, Optional b21 As CCLBoolean = CCLBoolean.NoDefinido,
                                   Optional s22 As String = "", Optional b23 As Boolean = False, Optional b24 As Boolean = False,
                                   Optional o25 As Object = Nothing)
            Grilla.Columns.Add(New DataGridViewTextBoxColumn With {.DataPropertyName = campo, .HeaderText = titulo,
                .Visible = visible, .Width = ancho, .SortMode = DataGridViewColumnSortMode.Programmatic})
        End Sub

        ' A DataTable is bound as it is; a list becomes a DataTable of its items' public properties.
        Public Sub DataSource(datos As Object, total As Long)
            If TypeOf datos Is DataTable Then
                Enlazar(datos, total)
            Else
                Dim filas As List(Of Object) = CType(datos, IEnumerable).Cast(Of Object)().ToList()
                Enlazar(ATabla(filas, If(filas.Count = 0, GetType(Object), filas(0).GetType())), total)
            End If
        End Sub

        Public Sub DataSource(Of T)(datos As List(Of T), total As Long)
            Enlazar(ATabla(datos, GetType(T)), total)
        End Sub

        ' First row of the current page; a new search (initialize) goes back to page 1.
        Public Function CCLPaginacionRegistroInicial(initialize As Boolean) As Long
            If initialize Then Pagina = 1
            Return (Pagina - 1) * CCLPaginacionCantidadRegistros
        End Function

        ' "FIELD Asc" or "FIELD Desc" of the last clicked header, else the given default.
        Public Function CCLOrdenamiento(Optional porDefecto As String = "") As String
            Return If(String.IsNullOrEmpty(Orden), porDefecto, Orden)
        End Function

        Private Shared Function ATabla(filas As IEnumerable, tipo As Type) As DataTable
            Dim tabla As New DataTable()
            Dim propiedades = tipo.GetProperties()
            For Each p In propiedades
                tabla.Columns.Add(p.Name, If(Nullable.GetUnderlyingType(p.PropertyType), p.PropertyType))
            Next
            For Each fila In filas
                tabla.Rows.Add(propiedades.Select(Function(p) If(p.GetValue(fila), DBNull.Value)).ToArray())
            Next
            Return tabla
        End Function

        Private Sub Enlazar(tabla As DataTable, total As Long)
            BindingSource.DataSource = tabla
            ' Bound here, after the columns are added: Mono leaves columns added after binding unbound.
            If Grilla.DataSource Is Nothing Then Grilla.DataSource = BindingSource
            CantidadTotalFilasEstimadas = total
            For Each columna As DataGridViewColumn In Grilla.Columns
                columna.HeaderCell.SortGlyphDirection = If(Orden = columna.DataPropertyName & " Asc", SortOrder.Ascending,
                    If(Orden = columna.DataPropertyName & " Desc", SortOrder.Descending, SortOrder.None))
            Next
            MostrarPagina()
        End Sub

        Private Sub MostrarPagina()
            Dim paginas As Long = Math.Max(1, (CantidadTotalFilasEstimadas + CCLPaginacionCantidadRegistros - 1) \ CCLPaginacionCantidadRegistros)
            LblPagina.Text = String.Format("Página {0} de {1}", Pagina, paginas)
            LblTotal.Text = String.Format("{0} registros", CantidadTotalFilasEstimadas)
            BtnAnterior.Enabled = Pagina > 1
            BtnSiguiente.Enabled = Pagina < paginas
        End Sub

        Private Sub Paginar(sender As Object, e As EventArgs) Handles BtnAnterior.Click, BtnSiguiente.Click
            Pagina += If(sender Is BtnSiguiente, 1, -1)
            RaiseEvent CCLConsultarDatos(Me)
        End Sub

        ' A click sorts by the column's field, ascending, then descending on a second click, from page 1.
        Private Sub Ordenar(sender As Object, e As DataGridViewCellMouseEventArgs) Handles Grilla.ColumnHeaderMouseClick
            Dim campo As String = Grilla.Columns(e.ColumnIndex).DataPropertyName
            Orden = If(Orden = campo & " Asc", campo & " Desc", campo & " Asc")
            Pagina = 1
            RaiseEvent CCLConsultarDatos(Me)
        End Sub
    End Class

    Public NotInheritable Class CCLUtilidades
        Public Shared Sub ShowError(mensaje As Object)
            MessageBox.Show(If(TypeOf mensaje Is Exception, mensaje.Message, CStr(mensaje)))
        End Sub

        Public Shared Sub ShowAlert(mensaje As String)
            MessageBox.Show(mensaje)
        End Sub

        ' Writes the table to an .xlsx file in the temp folder and says where. The other arguments are ignored.
        Public Shared Sub ExportarExcel(tabla As DataTable, b2 As Boolean, lista As ListView, b4 As Boolean)
            Dim ruta As String = Path.Combine(Path.GetTempPath(), "Exportacion_" & DateTime.Now.ToString("yyyyMMdd_HHmmss") & ".xlsx")
            Using libro As New ClosedXML.Excel.XLWorkbook()
                libro.Worksheets.Add(tabla, "Datos")
                libro.SaveAs(ruta)
            End Using
            MessageBox.Show("Archivo de Excel guardado en " & ruta)
        End Sub
    End Class

End Namespace

Namespace CCLControls.Controls

    Public Enum TipoCampoDataGridView
        TextBox
        LABEL
        Texto
    End Enum

    Public Enum TipoOrden
        Ninguno
        OrdAscendente
        Descendente
        ASC
        DESC
    End Enum

    Public Enum TipoDeLetra
        Normal
    End Enum

    Public Enum CCLBoolean
        NoDefinido
        Nulo
    End Enum

End Namespace

Namespace CCL.Core

    Public Class CCLForm
        Inherits Form
    End Class

End Namespace
