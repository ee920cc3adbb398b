Option Strict Off
Option Explicit On

Partial Public Class AviCDatosDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PajarosDataTable
        Inherits Global.System.Data.TypedTableBase(Of PajarosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AudioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAudio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlumajeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlumaje
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GeneticaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenetica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FisicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFisico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HabitoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHabito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlimentacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlimentacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TratamientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTratamiento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Campo1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampo1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Campo2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampo2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Campo3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCampo3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Marcar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcar1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Marcar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarcar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnlacePajaroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnlacePajaro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FTemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFTemporada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FCriadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFCriador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FPadreAnillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPadreAnilla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FPadreAñoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPadreAño
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FPadreVariedadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPadreVariedad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FPadreAbueloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPadreAbuelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FPadreOtro500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPadreOtro500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FPadre2Otro100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFPadre2Otro100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FMadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FMadreAnillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMadreAnilla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FMadreAñoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMadreAño
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FMadreVariedadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMadreVariedad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FMadreAbueloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMadreAbuelo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FMadreOtro500Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMadreOtro500
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FMadre2Otro100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFMadre2Otro100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _1Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column1Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _3Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column3Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _4Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column4Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _5Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column5Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _6Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column6Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _7Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column7Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _8Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column8Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _9Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column9Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _10Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column10Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _11Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column11Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _12Nuevo200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column12Nuevo200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NuevNOTA450Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNuevNOTA450
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PajarosRow
            Get
                Return CType(Me.Rows(index),PajarosRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PajarosRowChanging As PajarosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PajarosRowChanged As PajarosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PajarosRowDeleting As PajarosRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PajarosRowDeleted As PajarosRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddPajarosRow(ByVal row As PajarosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddPajarosRow( _
                    ByVal Criador As String,  _
                    ByVal Jaula As String,  _
                    ByVal Pajaro As String,  _
                    ByVal Anilla As String,  _
                    ByVal Año As String,  _
                    ByVal Sexo As String,  _
                    ByVal Variedad As String,  _
                    ByVal Estado As String,  _
                    ByVal PrecioCompra As Decimal,  _
                    ByVal PrecioVenta As Decimal,  _
                    ByVal Nota As String,  _
                    ByVal Padres As String,  _
                    ByVal Color As String,  _
                    ByVal Color2 As String,  _
                    ByVal Color3 As String,  _
                    ByVal FechaNacimiento As Date,  _
                    ByVal Canto As String,  _
                    ByVal Video As String,  _
                    ByVal Audio As String,  _
                    ByVal Plumaje As String,  _
                    ByVal Genetica As String,  _
                    ByVal Fisico As String,  _
                    ByVal Habito As String,  _
                    ByVal Alimentacion As String,  _
                    ByVal Tratamiento As String,  _
                    ByVal Campo1 As String,  _
                    ByVal Campo2 As String,  _
                    ByVal Campo3 As String,  _
                    ByVal Marcar1 As Boolean,  _
                    ByVal Marcar2 As Boolean,  _
                    ByVal EnlacePajaro As Integer,  _
                    ByVal Foto() As Byte,  _
                    ByVal FTemporada As String,  _
                    ByVal FCriador As String,  _
                    ByVal FPadre As String,  _
                    ByVal FPadreAnilla As String,  _
                    ByVal FPadreAño As String,  _
                    ByVal FPadreVariedad As String,  _
                    ByVal FPadreAbuelo As String,  _
                    ByVal FPadreOtro500 As String,  _
                    ByVal FPadre2Otro100 As String,  _
                    ByVal FMadre As String,  _
                    ByVal FMadreAnilla As String,  _
                    ByVal FMadreAño As String,  _
                    ByVal FMadreVariedad As String,  _
                    ByVal FMadreAbuelo As String,  _
                    ByVal FMadreOtro500 As String,  _
                    ByVal FMadre2Otro100 As String,  _
                    ByVal _1Nuevo200 As String,  _
                    ByVal _2Nuevo200 As String,  _
                    ByVal _3Nuevo200 As String,  _
                    ByVal _4Nuevo200 As String,  _
                    ByVal _5Nuevo200 As String,  _
                    ByVal _6Nuevo200 As String,  _
                    ByVal _7Nuevo200 As String,  _
                    ByVal _8Nuevo200 As String,  _
                    ByVal _9Nuevo200 As String,  _
                    ByVal _10Nuevo200 As String,  _
                    ByVal _11Nuevo200 As String,  _
                    ByVal _12Nuevo200 As String,  _
                    ByVal NuevNOTA450 As String) As PajarosRow
            Dim rowPajarosRow As PajarosRow = CType(Me.NewRow,PajarosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Criador, Jaula, Pajaro, Anilla, Año, Sexo, Variedad, Estado, PrecioCompra, PrecioVenta, Nota, Padres, Color, Color2, Color3, FechaNacimiento, Canto, Video, Audio, Plumaje, Genetica, Fisico, Habito, Alimentacion, Tratamiento, Campo1, Campo2, Campo3, Marcar1, Marcar2, EnlacePajaro, Foto, FTemporada, FCriador, FPadre, FPadreAnilla, FPadreAño, FPadreVariedad, FPadreAbuelo, FPadreOtro500, FPadre2Otro100, FMadre, FMadreAnilla, FMadreAño, FMadreVariedad, FMadreAbuelo, FMadreOtro500, FMadre2Otro100, _1Nuevo200, _2Nuevo200, _3Nuevo200, _4Nuevo200, _5Nuevo200, _6Nuevo200, _7Nuevo200, _8Nuevo200, _9Nuevo200, _10Nuevo200, _11Nuevo200, _12Nuevo200, NuevNOTA450}
            rowPajarosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPajarosRow)
            Return rowPajarosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDpajaros(ByVal IDpajaros As Integer) As PajarosRow
            Return CType(Me.Rows.Find(New Object() {IDpajaros}),PajarosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PajarosDataTable = CType(MyBase.Clone,PajarosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PajarosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDpajaros = MyBase.Columns("IDpajaros")
            Me.columnCriador = MyBase.Columns("Criador")
            Me.columnJaula = MyBase.Columns("Jaula")
            Me.columnPajaro = MyBase.Columns("Pajaro")
            Me.columnAnilla = MyBase.Columns("Anilla")
            Me.columnAño = MyBase.Columns("Año")
            Me.columnSexo = MyBase.Columns("Sexo")
            Me.columnVariedad = MyBase.Columns("Variedad")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnPrecioCompra = MyBase.Columns("PrecioCompra")
            Me.columnPrecioVenta = MyBase.Columns("PrecioVenta")
            Me.columnNota = MyBase.Columns("Nota")
            Me.columnPadres = MyBase.Columns("Padres")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnColor2 = MyBase.Columns("Color2")
            Me.columnColor3 = MyBase.Columns("Color3")
            Me.columnFechaNacimiento = MyBase.Columns("FechaNacimiento")
            Me.columnCanto = MyBase.Columns("Canto")
            Me.columnVideo = MyBase.Columns("Video")
            Me.columnAudio = MyBase.Columns("Audio")
            Me.columnPlumaje = MyBase.Columns("Plumaje")
            Me.columnGenetica = MyBase.Columns("Genetica")
            Me.columnFisico = MyBase.Columns("Fisico")
            Me.columnHabito = MyBase.Columns("Habito")
            Me.columnAlimentacion = MyBase.Columns("Alimentacion")
            Me.columnTratamiento = MyBase.Columns("Tratamiento")
            Me.columnCampo1 = MyBase.Columns("Campo1")
            Me.columnCampo2 = MyBase.Columns("Campo2")
            Me.columnCampo3 = MyBase.Columns("Campo3")
            Me.columnMarcar1 = MyBase.Columns("Marcar1")
            Me.columnMarcar2 = MyBase.Columns("Marcar2")
            Me.columnEnlacePajaro = MyBase.Columns("EnlacePajaro")
            Me.columnFoto = MyBase.Columns("Foto")
            Me.columnFTemporada = MyBase.Columns("FTemporada")
            Me.columnFCriador = MyBase.Columns("FCriador")
            Me.columnFPadre = MyBase.Columns("FPadre")
            Me.columnFPadreAnilla = MyBase.Columns("FPadreAnilla")
            Me.columnFPadreAño = MyBase.Columns("FPadreAño")
            Me.columnFPadreVariedad = MyBase.Columns("FPadreVariedad")
            Me.columnFPadreAbuelo = MyBase.Columns("FPadreAbuelo")
            Me.columnFPadreOtro500 = MyBase.Columns("FPadreOtro500")
            Me.columnFPadre2Otro100 = MyBase.Columns("FPadre2Otro100")
            Me.columnFMadre = MyBase.Columns("FMadre")
            Me.columnFMadreAnilla = MyBase.Columns("FMadreAnilla")
            Me.columnFMadreAño = MyBase.Columns("FMadreAño")
            Me.columnFMadreVariedad = MyBase.Columns("FMadreVariedad")
            Me.columnFMadreAbuelo = MyBase.Columns("FMadreAbuelo")
            Me.columnFMadreOtro500 = MyBase.Columns("FMadreOtro500")
            Me.columnFMadre2Otro100 = MyBase.Columns("FMadre2Otro100")
            Me.column1Nuevo200 = MyBase.Columns("1Nuevo200")
            Me.column2Nuevo200 = MyBase.Columns("2Nuevo200")
            Me.column3Nuevo200 = MyBase.Columns("3Nuevo200")
            Me.column4Nuevo200 = MyBase.Columns("4Nuevo200")
            Me.column5Nuevo200 = MyBase.Columns("5Nuevo200")
            Me.column6Nuevo200 = MyBase.Columns("6Nuevo200")
            Me.column7Nuevo200 = MyBase.Columns("7Nuevo200")
            Me.column8Nuevo200 = MyBase.Columns("8Nuevo200")
            Me.column9Nuevo200 = MyBase.Columns("9Nuevo200")
            Me.column10Nuevo200 = MyBase.Columns("10Nuevo200")
            Me.column11Nuevo200 = MyBase.Columns("11Nuevo200")
            Me.column12Nuevo200 = MyBase.Columns("12Nuevo200")
            Me.columnNuevNOTA450 = MyBase.Columns("NuevNOTA450")
        End Sub
        
    End Class
    
    Partial Public Class ParejasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParejasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_padreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_padre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnillaPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnillaPadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AñoPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAñoPadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotaPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotaPadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMadre
            End Get
        End Property
        
    End Class
    
End Class
