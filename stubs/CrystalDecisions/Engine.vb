' Stand-in for Crystal Reports (a renderer that can't be had here): report documents, their
' definition (sections and objects) and the record selection, written from the program's own calls.
' A report file (.rpt) is the stand-in's own small XML file (its first line says so): the report's
' query, the formula fields ({Tabla.Campo}) mapped to the query's columns, and its sections made of
' lines of text objects, data fields and sums. The query runs with the record selection formula,
' turned into a WHERE with parameters, against the program's own database
' (CapaAccesoDatos.ProveedorDeDatos.Conexion.StrConnection); the server and logon the code gives
' to DataSourceConnections are kept but not used.

Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Xml

Namespace Global.CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' A report: its file, its selection formula and the rows that formula selects.
    ''' </summary>
    Public Class ReportDocument
        Inherits Component

        Private mDefinicion As ReportDefinition
        Private mConsulta As String
        Private mOrden As String
        Private ReadOnly mCampos As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly mConexiones As New List(Of DataSourceConnection)
        Private mFormula As String = ""
        Private mTabla As DataTable
        Private mFormulaTabla As String

        Public Sub New()
            mConexiones.Add(New DataSourceConnection)
        End Sub

        ''' <summary>
        ''' Reads the report file: the path as given, else beside the program, else (typed reports)
        ''' the copy embedded in the program.
        ''' </summary>
        Public Overridable Sub Load(ByVal filename As String)
            Dim ruta As String = filename
            If Not File.Exists(ruta) Then ruta = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, filename)
            If File.Exists(ruta) Then
                Using archivo As Stream = File.OpenRead(ruta)
                    Leer(archivo)
                End Using
                Return
            End If
            Dim recurso As Stream = AbrirRecurso()
            If recurso Is Nothing Then Throw New FileNotFoundException("No se encontró el informe " & filename, filename)
            Using recurso
                Leer(recurso)
            End Using
        End Sub

        ''' <summary>
        ''' The embedded copy of the report, if the report has one.
        ''' </summary>
        Protected Overridable Function AbrirRecurso() As Stream
            Return Nothing
        End Function

        Private Sub Leer(ByVal origen As Stream)
            Dim xml As New XmlDocument
            xml.Load(origen)
            Dim raiz As XmlElement = xml.DocumentElement
            mConsulta = raiz("Consulta").InnerText.Trim()
            mOrden = If(raiz("Orden") Is Nothing, "", raiz("Orden").InnerText.Trim())
            mCampos.Clear()
            For Each campo As XmlElement In raiz.SelectNodes("Campos/Campo")
                mCampos(campo.GetAttribute("Nombre")) = campo.GetAttribute("Columna")
            Next
            Dim secciones As New List(Of Section)
            For Each nodo As XmlElement In raiz.SelectNodes("Seccion")
                secciones.Add(New Section(nodo))
            Next
            mDefinicion = New ReportDefinition(secciones)
            mTabla = Nothing
        End Sub

        Public ReadOnly Property DataSourceConnections() As List(Of DataSourceConnection)
            Get
                Return mConexiones
            End Get
        End Property

        ''' <summary>
        ''' Crystal formula text, e.g. {OrdenServicio.Numero} = '00012' AND {Reparaciones.IDEstado} = 8.
        ''' </summary>
        Public Property RecordSelectionFormula() As String
            Get
                Return mFormula
            End Get
            Set(ByVal value As String)
                mFormula = If(value, "")
            End Set
        End Property

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                If mDefinicion Is Nothing Then
                    Dim recurso As Stream = AbrirRecurso()
                    If recurso Is Nothing Then Throw New InvalidOperationException("No se cargó ningún informe.")
                    Using recurso
                        Leer(recurso)
                    End Using
                End If
                Return mDefinicion
            End Get
        End Property

        ''' <summary>
        ''' The rows the selection formula picks; the query runs again only when the formula changes.
        ''' </summary>
        Public ReadOnly Property Rows() As DataRowCollection
            Get
                Return Datos().Rows
            End Get
        End Property

        Friend Function Datos() As DataTable
            If mTabla Is Nothing OrElse mFormulaTabla <> mFormula Then
                Dim definicion As ReportDefinition = ReportDefinition
                Dim tabla As New DataTable("Informe")
                Using cmd As New SqlCommand
                    Dim sql As String = "SELECT * FROM (" & mConsulta & ") AS Informe"
                    Dim condicion As String = Formula.TraducirFormula(mFormula, mCampos, cmd)
                    If condicion <> "" Then sql &= " WHERE " & condicion
                    If mOrden <> "" Then sql &= " ORDER BY " & mOrden
                    cmd.CommandText = sql
                    Using cn As New SqlConnection(CapaAccesoDatos.ProveedorDeDatos.Conexion.StrConnection)
                        cmd.Connection = cn
                        Using da As New SqlDataAdapter(cmd)
                            da.Fill(tabla)
                        End Using
                    End Using
                End Using
                mTabla = tabla
                mFormulaTabla = mFormula
            End If
            Return mTabla
        End Function

        ''' <summary>
        ''' The report as text lines: the detail section once per row, the other sections once with
        ''' the first row's values, suppressed objects left blank.
        ''' </summary>
        Friend Function Lineas() As List(Of String)
            Dim tabla As DataTable = Datos()
            Dim resultado As New List(Of String)
            For Each seccion As Section In ReportDefinition.Sections
                If seccion.Detalle Then
                    For Each fila As DataRow In tabla.Rows
                        seccion.Escribir(resultado, fila, tabla, mCampos)
                    Next
                Else
                    seccion.Escribir(resultado, If(tabla.Rows.Count > 0, tabla.Rows(0), Nothing), tabla, mCampos)
                End If
            Next
            Return resultado
        End Function

    End Class

    ''' <summary>
    ''' Base of the typed report classes, which name their embedded report file.
    ''' </summary>
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName() As String = ""
        Public Overridable Property NewGenerator() As Boolean
        Public Overridable Property FullResourceName() As String = ""

        Protected Overrides Function AbrirRecurso() As Stream
            If FullResourceName = "" Then Return Nothing
            Return Me.GetType().Assembly.GetManifestResourceStream(FullResourceName)
        End Function
    End Class

    ''' <summary>
    ''' Where the report would read its data. Kept, not used: the stand-in reads the program's database.
    ''' </summary>
    Public Class DataSourceConnection
        Friend Servidor, BaseDatos, Usuario, Clave As String

        Public Sub SetConnection(ByVal server As String, ByVal database As String, ByVal useIntegratedSecurity As Boolean)
            Servidor = server
            BaseDatos = database
        End Sub

        Public Sub SetLogon(ByVal user As String, ByVal password As String)
            Usuario = user
            Clave = password
        End Sub
    End Class

    Public Class ReportDefinition
        Private ReadOnly mSecciones As List(Of Section)
        Private ReadOnly mObjetos As New ReportObjects

        Friend Sub New(ByVal secciones As List(Of Section))
            mSecciones = secciones
            For Each seccion As Section In secciones
                For Each objeto As ReportObject In seccion.ReportObjects
                    mObjetos.Agregar(objeto)
                Next
            Next
        End Sub

        ''' <summary>
        ''' The sections in the order of the file.
        ''' </summary>
        Public ReadOnly Property Sections() As List(Of Section)
            Get
                Return mSecciones
            End Get
        End Property

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return mObjetos
            End Get
        End Property
    End Class

    ''' <summary>
    ''' The objects of a report or section, found by name.
    ''' </summary>
    Public Class ReportObjects
        Implements IEnumerable(Of ReportObject)

        Private ReadOnly mLista As New List(Of ReportObject)

        Default Public ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                For Each objeto As ReportObject In mLista
                    If String.Equals(objeto.Name, name, StringComparison.OrdinalIgnoreCase) Then Return objeto
                Next
                Throw New ArgumentException("El informe no tiene el objeto " & name, "name")
            End Get
        End Property

        Public ReadOnly Property Count() As Integer
            Get
                Return mLista.Count
            End Get
        End Property

        Friend Sub Agregar(ByVal objeto As ReportObject)
            mLista.Add(objeto)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ReportObject) Implements IEnumerable(Of ReportObject).GetEnumerator
            Return mLista.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return mLista.GetEnumerator()
        End Function
    End Class

    ''' <summary>
    ''' A band of the report: lines of objects. The detail section repeats once per row.
    ''' </summary>
    Public Class Section
        Private ReadOnly mNombre As String
        Private ReadOnly mObjetos As New ReportObjects
        Private ReadOnly mLineas As New List(Of List(Of ReportObject))
        Friend ReadOnly Detalle As Boolean

        Friend Sub New(ByVal nodo As XmlElement)
            mNombre = nodo.GetAttribute("Nombre")
            Detalle = (nodo.GetAttribute("Detalle") = "Si")
            For Each linea As XmlElement In nodo.SelectNodes("Linea")
                Dim objetos As New List(Of ReportObject)
                For Each hijo As XmlNode In linea.ChildNodes
                    Dim elemento As XmlElement = TryCast(hijo, XmlElement)
                    If elemento Is Nothing Then Continue For
                    Dim objeto As ReportObject
                    Select Case elemento.Name
                        Case "Texto"
                            objeto = New TextObject(elemento.GetAttribute("Nombre"), elemento.InnerText)
                        Case "Dato"
                            objeto = New FieldObject(elemento.GetAttribute("Nombre"), elemento.InnerText.Trim(), False)
                        Case "Suma"
                            objeto = New FieldObject(elemento.GetAttribute("Nombre"), elemento.InnerText.Trim(), True)
                        Case Else
                            Throw New FormatException("Objeto desconocido en el informe: " & elemento.Name)
                    End Select
                    objeto.Ancho = CInt(Val(elemento.GetAttribute("Ancho")))
                    objeto.Derecha = (elemento.GetAttribute("Alinear") = "Derecha")
                    objetos.Add(objeto)
                    mObjetos.Agregar(objeto)
                Next
                mLineas.Add(objetos)
            Next
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return mNombre
            End Get
        End Property

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return mObjetos
            End Get
        End Property

        ''' <summary>
        ''' Each object takes its width (Ancho, in characters; 0 = as long as its text), so a
        ''' suppressed or emptied object leaves a blank of the same width.
        ''' </summary>
        Friend Sub Escribir(ByVal lineas As List(Of String), ByVal fila As DataRow, ByVal tabla As DataTable, ByVal campos As Dictionary(Of String, String))
            For Each linea As List(Of ReportObject) In mLineas
                Dim texto As New StringBuilder
                For Each objeto As ReportObject In linea
                    Dim valor As String = ""
                    If Not objeto.ObjectFormat.EnableSuppress Then valor = objeto.Valor(fila, tabla, campos)
                    valor = If(valor, "").Replace(vbCrLf, " ").Replace(vbLf, " ").Replace(vbCr, " ")
                    If objeto.Ancho > 0 Then
                        If valor.Length > objeto.Ancho Then valor = valor.Substring(0, objeto.Ancho)
                        valor = If(objeto.Derecha, valor.PadLeft(objeto.Ancho), valor.PadRight(objeto.Ancho))
                    End If
                    texto.Append(valor)
                Next
                lineas.Add(texto.ToString().TrimEnd())
            Next
        End Sub
    End Class

    Public Class ReportObject
        Private ReadOnly mNombre As String
        Private ReadOnly mFormato As New ObjectFormat
        Friend Ancho As Integer
        Friend Derecha As Boolean

        Friend Sub New(ByVal nombre As String)
            mNombre = nombre
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return mNombre
            End Get
        End Property

        Public ReadOnly Property ObjectFormat() As ObjectFormat
            Get
                Return mFormato
            End Get
        End Property

        Friend Overridable Function Valor(ByVal fila As DataRow, ByVal tabla As DataTable, ByVal campos As Dictionary(Of String, String)) As String
            Return ""
        End Function
    End Class

    Public Class ObjectFormat
        ''' <summary>
        ''' True hides the object; its place stays blank.
        ''' </summary>
        Public Property EnableSuppress() As Boolean
    End Class

    ''' <summary>
    ''' Fixed text, with its default from the report file until the program changes it.
    ''' </summary>
    Public Class TextObject
        Inherits ReportObject

        Public Property Text() As String

        Friend Sub New(ByVal nombre As String, ByVal texto As String)
            MyBase.New(nombre)
            Text = texto
        End Sub

        Friend Overrides Function Valor(ByVal fila As DataRow, ByVal tabla As DataTable, ByVal campos As Dictionary(Of String, String)) As String
            Return Text
        End Function
    End Class

    ''' <summary>
    ''' A column of the query, named {Tabla.Campo} (through the report's field list) or by the
    ''' column itself; a sum adds that column over all selected rows.
    ''' </summary>
    Friend Class FieldObject
        Inherits ReportObject

        Private ReadOnly mCampo As String
        Private ReadOnly mSuma As Boolean

        Friend Sub New(ByVal nombre As String, ByVal campo As String, ByVal suma As Boolean)
            MyBase.New(nombre)
            mCampo = campo
            mSuma = suma
        End Sub

        Friend Overrides Function Valor(ByVal fila As DataRow, ByVal tabla As DataTable, ByVal campos As Dictionary(Of String, String)) As String
            Dim columna As String = Formula.Columna(mCampo, campos)
            If mSuma Then
                Dim total As Decimal = 0
                For Each r As DataRow In tabla.Rows
                    total += Numero(r(columna))
                Next
                Return total.ToString("N2")
            End If
            If fila Is Nothing OrElse IsDBNull(fila(columna)) Then Return ""
            Return Convert.ToString(fila(columna))
        End Function

        ''' <summary>
        ''' Amounts are stored as text in the program's culture ("1080,50"); empty counts 0.
        ''' </summary>
        Private Shared Function Numero(ByVal valor As Object) As Decimal
            Dim resultado As Decimal
            If IsDBNull(valor) Then Return 0
            If Decimal.TryParse(Convert.ToString(valor), NumberStyles.Number, CultureInfo.CurrentCulture, resultado) Then Return resultado
            If Decimal.TryParse(Convert.ToString(valor), NumberStyles.Number, CultureInfo.InvariantCulture, resultado) Then Return resultado
            Return 0
        End Function
    End Class

End Namespace
