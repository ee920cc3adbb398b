Partial Public Class AviCDatosDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NodrizasDataTable
        Inherits Global.System.Data.TypedTableBase(Of NodrizasRow)
        
        Private columnIDnodrizas As Global.System.Data.DataColumn
        
        Private columnNumeroFila As Global.System.Data.DataColumn
        
        Private columnfecha1 As Global.System.Data.DataColumn
        
        Private columnfecha2 As Global.System.Data.DataColumn
        
        Private columndatos1100 As Global.System.Data.DataColumn
        
        Private columndatos2100 As Global.System.Data.DataColumn
        
        Private columndatos3100 As Global.System.Data.DataColumn
        
        Private columndatos4200 As Global.System.Data.DataColumn
        
        Private columndatos5200 As Global.System.Data.DataColumn
        
        Private columnmarcar1 As Global.System.Data.DataColumn
        
        Private columnmarcar2 As Global.System.Data.DataColumn
        
        Private columnenlacenodriza As Global.System.Data.DataColumn
        
        Private columntatoo As Global.System.Data.DataColumn
        
        Private columnobservaciones500 As Global.System.Data.DataColumn
        
        Private columnedad As Global.System.Data.DataColumn
        
        Private columnnombre300 As Global.System.Data.DataColumn
        
        Private columncriadorpropie300 As Global.System.Data.DataColumn
        
        Private columnsexo As Global.System.Data.DataColumn
        
        Private columnfoto As Global.System.Data.DataColumn
        
        Private columnotros200 As Global.System.Data.DataColumn
        
        Private columnotrosmas200 As Global.System.Data.DataColumn
        
        Private columnnuevo300 As Global.System.Data.DataColumn
        
        Private columnnuevomas300 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property sexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsexo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fotoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfoto
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property otros200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnotros200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property otrosmas200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnotrosmas200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nuevo300Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnuevo300
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nuevomas300Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnuevomas300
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NodrizasRow
            Get
                Return CType(Me.Rows(index),NodrizasRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NodrizasRowChanging As NodrizasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NodrizasRowChanged As NodrizasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NodrizasRowDeleting As NodrizasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NodrizasRowDeleted As NodrizasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNodrizasRow(ByVal row As NodrizasRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNodrizasRow(ByVal NumeroFila As String, ByVal fecha1 As Date, ByVal fecha2 As Date, ByVal datos1100 As String, ByVal datos2100 As String, ByVal datos3100 As String, ByVal datos4200 As String, ByVal datos5200 As String, ByVal marcar1 As Boolean, ByVal marcar2 As Boolean, ByVal enlacenodriza As Integer, ByVal tatoo As String, ByVal observaciones500 As String, ByVal edad As String, ByVal nombre300 As String, ByVal criadorpropie300 As String, ByVal sexo As String, ByVal foto As String, ByVal otros200 As String, ByVal otrosmas200 As String, ByVal nuevo300 As String, ByVal nuevomas300 As String) As NodrizasRow
            Dim rowNodrizasRow As NodrizasRow = CType(Me.NewRow,NodrizasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NumeroFila, fecha1, fecha2, datos1100, datos2100, datos3100, datos4200, datos5200, marcar1, marcar2, enlacenodriza, tatoo, observaciones500, edad, nombre300, criadorpropie300, sexo, foto, otros200, otrosmas200, nuevo300, nuevomas300}
            rowNodrizasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNodrizasRow)
            Return rowNodrizasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDnodrizas(ByVal IDnodrizas As Integer) As NodrizasRow
            Return CType(Me.Rows.Find(New Object() {IDnodrizas}),NodrizasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NodrizasDataTable = CType(MyBase.Clone,NodrizasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NodrizasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDnodrizas = MyBase.Columns("IDnodrizas")
            Me.columnNumeroFila = MyBase.Columns("NumeroFila")
            Me.columnfecha1 = MyBase.Columns("fecha1")
            Me.columnfecha2 = MyBase.Columns("fecha2")
            Me.columndatos1100 = MyBase.Columns("datos1100")
            Me.columndatos2100 = MyBase.Columns("datos2100")
            Me.columndatos3100 = MyBase.Columns("datos3100")
            Me.columndatos4200 = MyBase.Columns("datos4200")
            Me.columndatos5200 = MyBase.Columns("datos5200")
            Me.columnmarcar1 = MyBase.Columns("marcar1")
            Me.columnmarcar2 = MyBase.Columns("marcar2")
            Me.columnenlacenodriza = MyBase.Columns("enlacenodriza")
            Me.columntatoo = MyBase.Columns("tatoo")
            Me.columnobservaciones500 = MyBase.Columns("observaciones500")
            Me.columnedad = MyBase.Columns("edad")
            Me.columnnombre300 = MyBase.Columns("nombre300")
            Me.columncriadorpropie300 = MyBase.Columns("criadorpropie300")
            Me.columnsexo = MyBase.Columns("sexo")
            Me.columnfoto = MyBase.Columns("foto")
            Me.columnotros200 = MyBase.Columns("otros200")
            Me.columnotrosmas200 = MyBase.Columns("otrosmas200")
            Me.columnnuevo300 = MyBase.Columns("nuevo300")
            Me.columnnuevomas300 = MyBase.Columns("nuevomas300")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDnodrizas = New Global.System.Data.DataColumn("IDnodrizas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDnodrizas)
            Me.columnNumeroFila = New Global.System.Data.DataColumn("NumeroFila", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroFila)
            Me.columnfecha1 = New Global.System.Data.DataColumn("fecha1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha1)
            Me.columnfecha2 = New Global.System.Data.DataColumn("fecha2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha2)
            Me.columndatos1100 = New Global.System.Data.DataColumn("datos1100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatos1100)
            Me.columndatos2100 = New Global.System.Data.DataColumn("datos2100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatos2100)
            Me.columndatos3100 = New Global.System.Data.DataColumn("datos3100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatos3100)
            Me.columndatos4200 = New Global.System.Data.DataColumn("datos4200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatos4200)
            Me.columndatos5200 = New Global.System.Data.DataColumn("datos5200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatos5200)
            Me.columnmarcar1 = New Global.System.Data.DataColumn("marcar1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcar1)
            Me.columnmarcar2 = New Global.System.Data.DataColumn("marcar2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcar2)
            Me.columnenlacenodriza = New Global.System.Data.DataColumn("enlacenodriza", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenlacenodriza)
            Me.columntatoo = New Global.System.Data.DataColumn("tatoo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntatoo)
            Me.columnobservaciones500 = New Global.System.Data.DataColumn("observaciones500", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnobservaciones500)
            Me.columnedad = New Global.System.Data.DataColumn("edad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnedad)
            Me.columnnombre300 = New Global.System.Data.DataColumn("nombre300", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre300)
            Me.columncriadorpropie300 = New Global.System.Data.DataColumn("criadorpropie300", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncriadorpropie300)
            Me.columnsexo = New Global.System.Data.DataColumn("sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsexo)
            Me.columnfoto = New Global.System.Data.DataColumn("foto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfoto)
            Me.columnotros200 = New Global.System.Data.DataColumn("otros200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotros200)
            Me.columnotrosmas200 = New Global.System.Data.DataColumn("otrosmas200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotrosmas200)
            Me.columnnuevo300 = New Global.System.Data.DataColumn("nuevo300", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnuevo300)
            Me.columnnuevomas300 = New Global.System.Data.DataColumn("nuevomas300", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnuevomas300)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDnodrizas}, true))
            Me.columnIDnodrizas.AutoIncrement = true
            Me.columnIDnodrizas.AutoIncrementSeed = -1
            Me.columnIDnodrizas.AutoIncrementStep = -1
            Me.columnIDnodrizas.AllowDBNull = false
            Me.columnIDnodrizas.ReadOnly = true
            Me.columnIDnodrizas.Unique = true
            Me.columnNumeroFila.MaxLength = 100
            Me.columndatos1100.MaxLength = 100
            Me.columndatos2100.MaxLength = 100
            Me.columndatos3100.MaxLength = 100
            Me.columndatos4200.MaxLength = 200
            Me.columndatos5200.MaxLength = 200
            Me.columntatoo.MaxLength = 100
            Me.columnobservaciones500.MaxLength = 500
            Me.columnedad.MaxLength = 25
            Me.columnnombre300.MaxLength = 300
            Me.columncriadorpropie300.MaxLength = 300
            Me.columnsexo.MaxLength = 10
            Me.columnfoto.MaxLength = 500
            Me.columnotros200.MaxLength = 200
            Me.columnotrosmas200.MaxLength = 200
            Me.columnnuevo300.MaxLength = 300
            Me.columnnuevomas300.MaxLength = 300
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNodrizasRow() As NodrizasRow
            Return CType(Me.NewRow,NodrizasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NodrizasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NodrizasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NodrizasRowChangedEvent) Is Nothing) Then
                RaiseEvent NodrizasRowChanged(Me, New NodrizasRowChangeEvent(CType(e.Row,NodrizasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NodrizasRowChangingEvent) Is Nothing) Then
                RaiseEvent NodrizasRowChanging(Me, New NodrizasRowChangeEvent(CType(e.Row,NodrizasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NodrizasRowDeletedEvent) Is Nothing) Then
                RaiseEvent NodrizasRowDeleted(Me, New NodrizasRowChangeEvent(CType(e.Row,NodrizasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NodrizasRowDeletingEvent) Is Nothing) Then
                RaiseEvent NodrizasRowDeleting(Me, New NodrizasRowChangeEvent(CType(e.Row,NodrizasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNodrizasRow(ByVal row As NodrizasRow)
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
            attribute2.FixedValue = "NodrizasDataTable"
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
    Partial Public Class NuevaDataTable
        Inherits Global.System.Data.TypedTableBase(Of NuevaRow)
        
        Private columnIDtabla As Global.System.Data.DataColumn
        
        Private columnidnumero As Global.System.Data.DataColumn
        
        Private columnfecha As Global.System.Data.DataColumn
        
        Private columnfecha2 As Global.System.Data.DataColumn
        
        Private columnnumero As Global.System.Data.DataColumn
        
        Private columnnumero2 As Global.System.Data.DataColumn
        
        Private columnmoneda As Global.System.Data.DataColumn
        
        Private columndato1_100 As Global.System.Data.DataColumn
        
        Private columndato2_100 As Global.System.Data.DataColumn
        
        Private columndato3_100 As Global.System.Data.DataColumn
        
        Private columndato4_100 As Global.System.Data.DataColumn
        
        Private columndato1_200 As Global.System.Data.DataColumn
        
        Private columndato2_200 As Global.System.Data.DataColumn
        
        Private columndato3_200 As Global.System.Data.DataColumn
        
        Private columndato4_200 As Global.System.Data.DataColumn
        
        Private columndato1_300 As Global.System.Data.DataColumn
        
        Private columndato2_300 As Global.System.Data.DataColumn
        
        Private columndato3_300 As Global.System.Data.DataColumn
        
        Private columndato4_300 As Global.System.Data.DataColumn
        
        Private columnnota As Global.System.Data.DataColumn
        
        Private columnmarcar1 As Global.System.Data.DataColumn
        
        Private columnmarcar2 As Global.System.Data.DataColumn
        
        Private columnmarcar3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Nueva"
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
        Public ReadOnly Property IDtablaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDtabla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property idnumeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidnumero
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
        Public ReadOnly Property fecha2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnfecha2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numeroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumero
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numero2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumero2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property monedaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmoneda
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato1_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato1_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato2_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato2_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato3_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato3_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato4_100Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato4_100
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato1_200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato1_200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato2_200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato2_200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato3_200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato3_200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato4_200Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato4_200
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato1_300Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato1_300
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato2_300Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato2_300
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato3_300Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato3_300
            End Get
        End Property
        
    End Class
    
End Class
