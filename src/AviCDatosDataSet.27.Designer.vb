Option Strict Off
Option Explicit On

Partial Public Class AviCDatosDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParejasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParejasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_madreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_madre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnillaMadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnillaMadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AñoMadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAñoMadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotaMadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotaMadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property otrodatopadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnotrodatopadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property otrodatopadre2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnotrodatopadre2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property otrodatomadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnotrodatomadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property otrodatomadre2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnotrodatomadre2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property marcar1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarcar1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property marcar2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarcar2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnlaceParejasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnlaceParejas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numeroparejaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumeropareja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratamiento1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratamiento1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratamiento2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratamiento2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratamiento3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratamiento3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratamiento4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratamiento4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratadias1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratadias1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratadias2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratadias2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratadias3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratadias3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratadias4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratadias4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratafecha1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratafecha1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratafecha2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratafecha2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratafecha3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratafecha3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tratafecha4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columntratafecha4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FotoPadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFotoPadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FotoMadreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFotoMadre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _1nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column1nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _3nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column3nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _4nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column4nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _5nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column5nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _6nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column6nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _7nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column7nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _8nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column8nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _9nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column9nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _10nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column10nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _11nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column11nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _12nuevoPar200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column12nuevoPar200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NueNotaPare450Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnNueNotaPare450
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nuevocriadores200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnuevocriadores200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _2nuevocriadores200Column() As Global.System.Data.DataColumn
            Get
                Return Me.column2nuevocriadores200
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ParejasRow
            Get
                Return CType(Me.Rows(index),ParejasRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddParejasRow(ByVal row As ParejasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddParejasRow( _
                    ByVal Criador As String,  _
                    ByVal Jaula As String,  _
                    ByVal Pareja As String,  _
                    ByVal FechaEmparjamiento As Date,  _
                    ByVal Padre As String,  _
                    ByVal N_padre As String,  _
                    ByVal AnillaPadre As String,  _
                    ByVal AñoPadre As String,  _
                    ByVal NotaPadre As String,  _
                    ByVal Madre As String,  _
                    ByVal N_madre As String,  _
                    ByVal AnillaMadre As String,  _
                    ByVal AñoMadre As String,  _
                    ByVal NotaMadre As String,  _
                    ByVal otrodatopadre As String,  _
                    ByVal otrodatopadre2 As String,  _
                    ByVal otrodatomadre As String,  _
                    ByVal otrodatomadre2 As String,  _
                    ByVal marcar1 As Boolean,  _
                    ByVal marcar2 As Boolean,  _
                    ByVal parenttemporadaRowBytemporada_Parejas As temporadaRow,  _
                    ByVal numeropareja As String,  _
                    ByVal tratamiento1 As String,  _
                    ByVal tratamiento2 As String,  _
                    ByVal tratamiento3 As String,  _
                    ByVal tratamiento4 As String,  _
                    ByVal tratadias1 As String,  _
                    ByVal tratadias2 As String,  _
                    ByVal tratadias3 As String,  _
                    ByVal tratadias4 As String,  _
                    ByVal tratafecha1 As Date,  _
                    ByVal tratafecha2 As Date,  _
                    ByVal tratafecha3 As Date,  _
                    ByVal tratafecha4 As Date,  _
                    ByVal FotoPadre() As Byte,  _
                    ByVal FotoMadre() As Byte,  _
                    ByVal _1nuevoPar200 As String,  _
                    ByVal _2nuevoPar200 As String,  _
                    ByVal _3nuevoPar200 As String,  _
                    ByVal _4nuevoPar200 As String,  _
                    ByVal _5nuevoPar200 As String,  _
                    ByVal _6nuevoPar200 As String,  _
                    ByVal _7nuevoPar200 As String,  _
                    ByVal _8nuevoPar200 As String,  _
                    ByVal _9nuevoPar200 As String,  _
                    ByVal _10nuevoPar200 As String,  _
                    ByVal _11nuevoPar200 As String,  _
                    ByVal _12nuevoPar200 As String,  _
                    ByVal NueNotaPare450 As String,  _
                    ByVal nuevocriadores200 As String,  _
                    ByVal _2nuevocriadores200 As String) As ParejasRow
            Dim rowParejasRow As ParejasRow = CType(Me.NewRow,ParejasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Criador, Jaula, Pareja, FechaEmparjamiento, Padre, N_padre, AnillaPadre, AñoPadre, NotaPadre, Madre, N_madre, AnillaMadre, AñoMadre, NotaMadre, otrodatopadre, otrodatopadre2, otrodatomadre, otrodatomadre2, marcar1, marcar2, Nothing, numeropareja, tratamiento1, tratamiento2, tratamiento3, tratamiento4, tratadias1, tratadias2, tratadias3, tratadias4, tratafecha1, tratafecha2, tratafecha3, tratafecha4, FotoPadre, FotoMadre, _1nuevoPar200, _2nuevoPar200, _3nuevoPar200, _4nuevoPar200, _5nuevoPar200, _6nuevoPar200, _7nuevoPar200, _8nuevoPar200, _9nuevoPar200, _10nuevoPar200, _11nuevoPar200, _12nuevoPar200, NueNotaPare450, nuevocriadores200, _2nuevocriadores200}
            If (Not (parenttemporadaRowBytemporada_Parejas) Is Nothing) Then
                columnValuesArray(21) = parenttemporadaRowBytemporada_Parejas(0)
            End If
            rowParejasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowParejasRow)
            Return rowParejasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDparejas(ByVal IDparejas As Integer) As ParejasRow
            Return CType(Me.Rows.Find(New Object() {IDparejas}),ParejasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ParejasDataTable = CType(MyBase.Clone,ParejasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ParejasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDparejas = MyBase.Columns("IDparejas")
            Me.columnCriador = MyBase.Columns("Criador")
            Me.columnJaula = MyBase.Columns("Jaula")
            Me.columnPareja = MyBase.Columns("Pareja")
            Me.columnFechaEmparjamiento = MyBase.Columns("FechaEmparjamiento")
            Me.columnPadre = MyBase.Columns("Padre")
            Me.columnN_padre = MyBase.Columns("N_padre")
            Me.columnAnillaPadre = MyBase.Columns("AnillaPadre")
            Me.columnAñoPadre = MyBase.Columns("AñoPadre")
            Me.columnNotaPadre = MyBase.Columns("NotaPadre")
            Me.columnMadre = MyBase.Columns("Madre")
            Me.columnN_madre = MyBase.Columns("N_madre")
            Me.columnAnillaMadre = MyBase.Columns("AnillaMadre")
            Me.columnAñoMadre = MyBase.Columns("AñoMadre")
            Me.columnNotaMadre = MyBase.Columns("NotaMadre")
            Me.columnotrodatopadre = MyBase.Columns("otrodatopadre")
            Me.columnotrodatopadre2 = MyBase.Columns("otrodatopadre2")
            Me.columnotrodatomadre = MyBase.Columns("otrodatomadre")
            Me.columnotrodatomadre2 = MyBase.Columns("otrodatomadre2")
            Me.columnmarcar1 = MyBase.Columns("marcar1")
            Me.columnmarcar2 = MyBase.Columns("marcar2")
            Me.columnEnlaceParejas = MyBase.Columns("EnlaceParejas")
            Me.columnnumeropareja = MyBase.Columns("numeropareja")
            Me.columntratamiento1 = MyBase.Columns("tratamiento1")
            Me.columntratamiento2 = MyBase.Columns("tratamiento2")
            Me.columntratamiento3 = MyBase.Columns("tratamiento3")
            Me.columntratamiento4 = MyBase.Columns("tratamiento4")
            Me.columntratadias1 = MyBase.Columns("tratadias1")
            Me.columntratadias2 = MyBase.Columns("tratadias2")
            Me.columntratadias3 = MyBase.Columns("tratadias3")
            Me.columntratadias4 = MyBase.Columns("tratadias4")
            Me.columntratafecha1 = MyBase.Columns("tratafecha1")
            Me.columntratafecha2 = MyBase.Columns("tratafecha2")
            Me.columntratafecha3 = MyBase.Columns("tratafecha3")
            Me.columntratafecha4 = MyBase.Columns("tratafecha4")
            Me.columnFotoPadre = MyBase.Columns("FotoPadre")
            Me.columnFotoMadre = MyBase.Columns("FotoMadre")
            Me.column1nuevoPar200 = MyBase.Columns("1nuevoPar200")
            Me.column2nuevoPar200 = MyBase.Columns("2nuevoPar200")
            Me.column3nuevoPar200 = MyBase.Columns("3nuevoPar200")
            Me.column4nuevoPar200 = MyBase.Columns("4nuevoPar200")
            Me.column5nuevoPar200 = MyBase.Columns("5nuevoPar200")
            Me.column6nuevoPar200 = MyBase.Columns("6nuevoPar200")
            Me.column7nuevoPar200 = MyBase.Columns("7nuevoPar200")
            Me.column8nuevoPar200 = MyBase.Columns("8nuevoPar200")
            Me.column9nuevoPar200 = MyBase.Columns("9nuevoPar200")
            Me.column10nuevoPar200 = MyBase.Columns("10nuevoPar200")
            Me.column11nuevoPar200 = MyBase.Columns("11nuevoPar200")
            Me.column12nuevoPar200 = MyBase.Columns("12nuevoPar200")
            Me.columnNueNotaPare450 = MyBase.Columns("NueNotaPare450")
            Me.columnnuevocriadores200 = MyBase.Columns("nuevocriadores200")
            Me.column2nuevocriadores200 = MyBase.Columns("2nuevocriadores200")
        End Sub
        
    End Class
    
    Partial Public Class VariedadesDataTable
        Inherits Global.System.Data.TypedTableBase(Of VariedadesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Variedades"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IDvariedadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDvariedades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VariedadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariedades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnlaceVariedadesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnlaceVariedades
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtro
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VariedadesRow
            Get
                Return CType(Me.Rows(index),VariedadesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddVariedadesRow(ByVal row As VariedadesRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
