Option Strict Off
Option Explicit On

Partial Public Class AviCDatosDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SbcategoriaDataTable
        Inherits Global.System.Data.TypedTableBase(Of SbcategoriaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddSbcategoriaRow(ByVal row As SbcategoriaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddSbcategoriaRow(ByVal Fecha As Date, ByVal _1cancepto100 As String, ByVal _2cancepto100 As String, ByVal _3cancepto100 As String, ByVal _4cancepto200 As String, ByVal _5cancepto200 As String, ByVal Nota450 As String, ByVal marcar1 As Boolean, ByVal marcar2 As Boolean, ByVal otromoneda As Decimal, ByVal otro100 As String, ByVal enlacecategoria As Integer) As SbcategoriaRow
            Dim rowSbcategoriaRow As SbcategoriaRow = CType(Me.NewRow,SbcategoriaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Fecha, _1cancepto100, _2cancepto100, _3cancepto100, _4cancepto200, _5cancepto200, Nota450, marcar1, marcar2, otromoneda, otro100, enlacecategoria}
            rowSbcategoriaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSbcategoriaRow)
            Return rowSbcategoriaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDsubcategoris(ByVal IDsubcategoris As Integer) As SbcategoriaRow
            Return CType(Me.Rows.Find(New Object() {IDsubcategoris}),SbcategoriaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SbcategoriaDataTable = CType(MyBase.Clone,SbcategoriaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SbcategoriaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDsubcategoris = MyBase.Columns("IDsubcategoris")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.column1cancepto100 = MyBase.Columns("1cancepto100")
            Me.column2cancepto100 = MyBase.Columns("2cancepto100")
            Me.column3cancepto100 = MyBase.Columns("3cancepto100")
            Me.column4cancepto200 = MyBase.Columns("4cancepto200")
            Me.column5cancepto200 = MyBase.Columns("5cancepto200")
            Me.columnNota450 = MyBase.Columns("Nota450")
            Me.columnmarcar1 = MyBase.Columns("marcar1")
            Me.columnmarcar2 = MyBase.Columns("marcar2")
            Me.columnotromoneda = MyBase.Columns("otromoneda")
            Me.columnotro100 = MyBase.Columns("otro100")
            Me.columnenlacecategoria = MyBase.Columns("enlacecategoria")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDsubcategoris = New Global.System.Data.DataColumn("IDsubcategoris", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDsubcategoris)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.column1cancepto100 = New Global.System.Data.DataColumn("1cancepto100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column1cancepto100.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1cancepto100")
            Me.column1cancepto100.ExtendedProperties.Add("Generator_UserColumnName", "1cancepto100")
            MyBase.Columns.Add(Me.column1cancepto100)
            Me.column2cancepto100 = New Global.System.Data.DataColumn("2cancepto100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2cancepto100.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2cancepto100")
            Me.column2cancepto100.ExtendedProperties.Add("Generator_UserColumnName", "2cancepto100")
            MyBase.Columns.Add(Me.column2cancepto100)
            Me.column3cancepto100 = New Global.System.Data.DataColumn("3cancepto100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3cancepto100.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3cancepto100")
            Me.column3cancepto100.ExtendedProperties.Add("Generator_UserColumnName", "3cancepto100")
            MyBase.Columns.Add(Me.column3cancepto100)
            Me.column4cancepto200 = New Global.System.Data.DataColumn("4cancepto200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column4cancepto200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column4cancepto200")
            Me.column4cancepto200.ExtendedProperties.Add("Generator_UserColumnName", "4cancepto200")
            MyBase.Columns.Add(Me.column4cancepto200)
            Me.column5cancepto200 = New Global.System.Data.DataColumn("5cancepto200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column5cancepto200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5cancepto200")
            Me.column5cancepto200.ExtendedProperties.Add("Generator_UserColumnName", "5cancepto200")
            MyBase.Columns.Add(Me.column5cancepto200)
            Me.columnNota450 = New Global.System.Data.DataColumn("Nota450", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota450)
            Me.columnmarcar1 = New Global.System.Data.DataColumn("marcar1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcar1)
            Me.columnmarcar2 = New Global.System.Data.DataColumn("marcar2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcar2)
            Me.columnotromoneda = New Global.System.Data.DataColumn("otromoneda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotromoneda)
            Me.columnotro100 = New Global.System.Data.DataColumn("otro100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotro100)
            Me.columnenlacecategoria = New Global.System.Data.DataColumn("enlacecategoria", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenlacecategoria)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDsubcategoris}, true))
            Me.columnIDsubcategoris.AutoIncrement = true
            Me.columnIDsubcategoris.AutoIncrementSeed = -1
            Me.columnIDsubcategoris.AutoIncrementStep = -1
            Me.columnIDsubcategoris.AllowDBNull = false
            Me.columnIDsubcategoris.ReadOnly = true
            Me.columnIDsubcategoris.Unique = true
            Me.column1cancepto100.MaxLength = 100
            Me.column2cancepto100.MaxLength = 100
            Me.column3cancepto100.MaxLength = 100
            Me.column4cancepto200.MaxLength = 200
            Me.column5cancepto200.MaxLength = 200
            Me.columnNota450.MaxLength = 500
            Me.columnotro100.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewSbcategoriaRow() As SbcategoriaRow
            Return CType(Me.NewRow,SbcategoriaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SbcategoriaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SbcategoriaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SbcategoriaRowChangedEvent) Is Nothing) Then
                RaiseEvent SbcategoriaRowChanged(Me, New SbcategoriaRowChangeEvent(CType(e.Row,SbcategoriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SbcategoriaRowChangingEvent) Is Nothing) Then
                RaiseEvent SbcategoriaRowChanging(Me, New SbcategoriaRowChangeEvent(CType(e.Row,SbcategoriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SbcategoriaRowDeletedEvent) Is Nothing) Then
                RaiseEvent SbcategoriaRowDeleted(Me, New SbcategoriaRowChangeEvent(CType(e.Row,SbcategoriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SbcategoriaRowDeletingEvent) Is Nothing) Then
                RaiseEvent SbcategoriaRowDeleting(Me, New SbcategoriaRowChangeEvent(CType(e.Row,SbcategoriaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveSbcategoriaRow(ByVal row As SbcategoriaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AviCDatosDataSet = New AviCDatosDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SbcategoriaDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class temporadaDataTable
        Inherits Global.System.Data.TypedTableBase(Of temporadaRow)
        
        Private columnIDtemporada As Global.System.Data.DataColumn
        
        Private columnfecha As Global.System.Data.DataColumn
        
        Private columnaño As Global.System.Data.DataColumn
        
        Private columnanilla As Global.System.Data.DataColumn
        
        Private columncoloranilla As Global.System.Data.DataColumn
        
        Private columnmarcaraño As Global.System.Data.DataColumn
        
        Private columnnotaaño As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "temporada"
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
        Public ReadOnly Property IDtemporadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDtemporada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property añoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaño
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property anillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnanilla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property coloranillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncoloranilla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property marcarañoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarcaraño
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property notaañoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotaaño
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As temporadaRow
            Get
                Return CType(Me.Rows(index),temporadaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event temporadaRowChanging As temporadaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event temporadaRowChanged As temporadaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event temporadaRowDeleting As temporadaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event temporadaRowDeleted As temporadaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddtemporadaRow(ByVal row As temporadaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddtemporadaRow(ByVal fecha As Date, ByVal año As String, ByVal anilla As String, ByVal coloranilla As String, ByVal marcaraño As Boolean, ByVal notaaño As String) As temporadaRow
            Dim rowtemporadaRow As temporadaRow = CType(Me.NewRow,temporadaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, fecha, año, anilla, coloranilla, marcaraño, notaaño}
            rowtemporadaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtemporadaRow)
            Return rowtemporadaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDtemporada(ByVal IDtemporada As Integer) As temporadaRow
            Return CType(Me.Rows.Find(New Object() {IDtemporada}),temporadaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As temporadaDataTable = CType(MyBase.Clone,temporadaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New temporadaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDtemporada = MyBase.Columns("IDtemporada")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnaño = MyBase.Columns("año")
            Me.columnanilla = MyBase.Columns("anilla")
            Me.columncoloranilla = MyBase.Columns("coloranilla")
            Me.columnmarcaraño = MyBase.Columns("marcaraño")
            Me.columnnotaaño = MyBase.Columns("notaaño")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDtemporada = New Global.System.Data.DataColumn("IDtemporada", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDtemporada)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columnaño = New Global.System.Data.DataColumn("año", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaño)
            Me.columnanilla = New Global.System.Data.DataColumn("anilla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnanilla)
            Me.columncoloranilla = New Global.System.Data.DataColumn("coloranilla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncoloranilla)
            Me.columnmarcaraño = New Global.System.Data.DataColumn("marcaraño", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcaraño)
            Me.columnnotaaño = New Global.System.Data.DataColumn("notaaño", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotaaño)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDtemporada}, true))
            Me.columnIDtemporada.AutoIncrement = true
            Me.columnIDtemporada.AutoIncrementSeed = -1
            Me.columnIDtemporada.AutoIncrementStep = -1
            Me.columnIDtemporada.AllowDBNull = false
            Me.columnIDtemporada.ReadOnly = true
            Me.columnIDtemporada.Unique = true
            Me.columnaño.MaxLength = 25
            Me.columnanilla.MaxLength = 100
            Me.columncoloranilla.MaxLength = 100
            Me.columnnotaaño.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewtemporadaRow() As temporadaRow
            Return CType(Me.NewRow,temporadaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New temporadaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(temporadaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.temporadaRowChangedEvent) Is Nothing) Then
                RaiseEvent temporadaRowChanged(Me, New temporadaRowChangeEvent(CType(e.Row,temporadaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.temporadaRowChangingEvent) Is Nothing) Then
                RaiseEvent temporadaRowChanging(Me, New temporadaRowChangeEvent(CType(e.Row,temporadaRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
