Partial Public Class AviCDatosDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CriasDataTable
        Inherits Global.System.Data.TypedTableBase(Of CriasRow)
        
        Private columnIDcrias As Global.System.Data.DataColumn
        
        Private columnNumeroHuevo As Global.System.Data.DataColumn
        
        Private columnFechaPuesta As Global.System.Data.DataColumn
        
        Private columnOvoscopio As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnFechaNacer As Global.System.Data.DataColumn
        
        Private columnFechaAnillar As Global.System.Data.DataColumn
        
        Private columnFechaSalir As Global.System.Data.DataColumn
        
        Private columnOtrodatode_fecha As Global.System.Data.DataColumn
        
        Private columnOtroDato As Global.System.Data.DataColumn
        
        Private columnAnilla As Global.System.Data.DataColumn
        
        Private columnVaridad As Global.System.Data.DataColumn
        
        Private columnObserevacion As Global.System.Data.DataColumn
        
        Private columnEdad As Global.System.Data.DataColumn
        
        Private columnSexo As Global.System.Data.DataColumn
        
        Private columnOtrodato1 As Global.System.Data.DataColumn
        
        Private columnOtrodato2 As Global.System.Data.DataColumn
        
        Private columnMarcar1 As Global.System.Data.DataColumn
        
        Private columnMarcar2 As Global.System.Data.DataColumn
        
        Private columnColoranilla1 As Global.System.Data.DataColumn
        
        Private columnColoranilla2 As Global.System.Data.DataColumn
        
        Private columnColoranilla3 As Global.System.Data.DataColumn
        
        Private columnEnlaceCrias As Global.System.Data.DataColumn
        
        Private columnFoto As Global.System.Data.DataColumn
        
        Private columnnodrizanombre As Global.System.Data.DataColumn
        
        Private columnnodrizanumero As Global.System.Data.DataColumn
        
        Private columnnodrizajaula As Global.System.Data.DataColumn
        
        Private columnnodrizanota As Global.System.Data.DataColumn
        
        Private columnnodrzaotro As Global.System.Data.DataColumn
        
        Private columnnodrizaotro2 As Global.System.Data.DataColumn
        
        Private columnnodrizamarcar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddCriasRow(ByVal NumeroHuevo As String, ByVal FechaPuesta As Date, ByVal Ovoscopio As Date, ByVal Estado As String, ByVal FechaNacer As Date, ByVal FechaAnillar As Date, ByVal FechaSalir As Date, ByVal Otrodatode_fecha As Date, ByVal OtroDato As String, ByVal Anilla As String, ByVal Varidad As String, ByVal Obserevacion As String, ByVal Edad As String, ByVal Sexo As String, ByVal Otrodato1 As String, ByVal Otrodato2 As String, ByVal Marcar1 As Boolean, ByVal Marcar2 As Boolean, ByVal Coloranilla1 As String, ByVal Coloranilla2 As String, ByVal Coloranilla3 As String, ByVal parentPuestasRowByParejas_Crias As PuestasRow, ByVal Foto() As Byte, ByVal nodrizanombre As String, ByVal nodrizanumero As String, ByVal nodrizajaula As String, ByVal nodrizanota As String, ByVal nodrzaotro As String, ByVal nodrizaotro2 As String, ByVal nodrizamarcar As Boolean) As CriasRow
            Dim rowCriasRow As CriasRow = CType(Me.NewRow,CriasRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, NumeroHuevo, FechaPuesta, Ovoscopio, Estado, FechaNacer, FechaAnillar, FechaSalir, Otrodatode_fecha, OtroDato, Anilla, Varidad, Obserevacion, Edad, Sexo, Otrodato1, Otrodato2, Marcar1, Marcar2, Coloranilla1, Coloranilla2, Coloranilla3, Nothing, Foto, nodrizanombre, nodrizanumero, nodrizajaula, nodrizanota, nodrzaotro, nodrizaotro2, nodrizamarcar}
            If (Not (parentPuestasRowByParejas_Crias) Is Nothing) Then
                columnValuesArray(22) = parentPuestasRowByParejas_Crias(0)
            End If
            rowCriasRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCriasRow)
            Return rowCriasRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDcrias(ByVal IDcrias As Integer) As CriasRow
            Return CType(Me.Rows.Find(New Object() {IDcrias}),CriasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CriasDataTable = CType(MyBase.Clone,CriasDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CriasDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDcrias = MyBase.Columns("IDcrias")
            Me.columnNumeroHuevo = MyBase.Columns("NumeroHuevo")
            Me.columnFechaPuesta = MyBase.Columns("FechaPuesta")
            Me.columnOvoscopio = MyBase.Columns("Ovoscopio")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnFechaNacer = MyBase.Columns("FechaNacer")
            Me.columnFechaAnillar = MyBase.Columns("FechaAnillar")
            Me.columnFechaSalir = MyBase.Columns("FechaSalir")
            Me.columnOtrodatode_fecha = MyBase.Columns("Otrodatode fecha")
            Me.columnOtroDato = MyBase.Columns("OtroDato")
            Me.columnAnilla = MyBase.Columns("Anilla")
            Me.columnVaridad = MyBase.Columns("Varidad")
            Me.columnObserevacion = MyBase.Columns("Obserevacion")
            Me.columnEdad = MyBase.Columns("Edad")
            Me.columnSexo = MyBase.Columns("Sexo")
            Me.columnOtrodato1 = MyBase.Columns("Otrodato1")
            Me.columnOtrodato2 = MyBase.Columns("Otrodato2")
            Me.columnMarcar1 = MyBase.Columns("Marcar1")
            Me.columnMarcar2 = MyBase.Columns("Marcar2")
            Me.columnColoranilla1 = MyBase.Columns("Coloranilla1")
            Me.columnColoranilla2 = MyBase.Columns("Coloranilla2")
            Me.columnColoranilla3 = MyBase.Columns("Coloranilla3")
            Me.columnEnlaceCrias = MyBase.Columns("EnlaceCrias")
            Me.columnFoto = MyBase.Columns("Foto")
            Me.columnnodrizanombre = MyBase.Columns("nodrizanombre")
            Me.columnnodrizanumero = MyBase.Columns("nodrizanumero")
            Me.columnnodrizajaula = MyBase.Columns("nodrizajaula")
            Me.columnnodrizanota = MyBase.Columns("nodrizanota")
            Me.columnnodrzaotro = MyBase.Columns("nodrzaotro")
            Me.columnnodrizaotro2 = MyBase.Columns("nodrizaotro2")
            Me.columnnodrizamarcar = MyBase.Columns("nodrizamarcar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDcrias = New Global.System.Data.DataColumn("IDcrias", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDcrias)
            Me.columnNumeroHuevo = New Global.System.Data.DataColumn("NumeroHuevo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroHuevo)
            Me.columnFechaPuesta = New Global.System.Data.DataColumn("FechaPuesta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaPuesta)
            Me.columnOvoscopio = New Global.System.Data.DataColumn("Ovoscopio", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvoscopio)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnFechaNacer = New Global.System.Data.DataColumn("FechaNacer", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaNacer)
            Me.columnFechaAnillar = New Global.System.Data.DataColumn("FechaAnillar", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaAnillar)
            Me.columnFechaSalir = New Global.System.Data.DataColumn("FechaSalir", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaSalir)
            Me.columnOtrodatode_fecha = New Global.System.Data.DataColumn("Otrodatode fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtrodatode_fecha)
            Me.columnOtroDato = New Global.System.Data.DataColumn("OtroDato", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtroDato)
            Me.columnAnilla = New Global.System.Data.DataColumn("Anilla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnilla)
            Me.columnVaridad = New Global.System.Data.DataColumn("Varidad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVaridad)
            Me.columnObserevacion = New Global.System.Data.DataColumn("Obserevacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObserevacion)
            Me.columnEdad = New Global.System.Data.DataColumn("Edad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdad)
            Me.columnSexo = New Global.System.Data.DataColumn("Sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSexo)
            Me.columnOtrodato1 = New Global.System.Data.DataColumn("Otrodato1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtrodato1)
            Me.columnOtrodato2 = New Global.System.Data.DataColumn("Otrodato2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtrodato2)
            Me.columnMarcar1 = New Global.System.Data.DataColumn("Marcar1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcar1)
            Me.columnMarcar2 = New Global.System.Data.DataColumn("Marcar2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcar2)
            Me.columnColoranilla1 = New Global.System.Data.DataColumn("Coloranilla1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColoranilla1)
            Me.columnColoranilla2 = New Global.System.Data.DataColumn("Coloranilla2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColoranilla2)
            Me.columnColoranilla3 = New Global.System.Data.DataColumn("Coloranilla3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColoranilla3)
            Me.columnEnlaceCrias = New Global.System.Data.DataColumn("EnlaceCrias", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnlaceCrias)
            Me.columnFoto = New Global.System.Data.DataColumn("Foto", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoto)
            Me.columnnodrizanombre = New Global.System.Data.DataColumn("nodrizanombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnodrizanombre)
            Me.columnnodrizanumero = New Global.System.Data.DataColumn("nodrizanumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnodrizanumero)
            Me.columnnodrizajaula = New Global.System.Data.DataColumn("nodrizajaula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnodrizajaula)
            Me.columnnodrizanota = New Global.System.Data.DataColumn("nodrizanota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnodrizanota)
            Me.columnnodrzaotro = New Global.System.Data.DataColumn("nodrzaotro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnodrzaotro)
            Me.columnnodrizaotro2 = New Global.System.Data.DataColumn("nodrizaotro2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnodrizaotro2)
            Me.columnnodrizamarcar = New Global.System.Data.DataColumn("nodrizamarcar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnodrizamarcar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDcrias}, true))
            Me.columnIDcrias.AutoIncrement = true
            Me.columnIDcrias.AutoIncrementSeed = -1
            Me.columnIDcrias.AutoIncrementStep = -1
            Me.columnIDcrias.AllowDBNull = false
            Me.columnIDcrias.ReadOnly = true
            Me.columnIDcrias.Unique = true
            Me.columnNumeroHuevo.MaxLength = 25
            Me.columnEstado.MaxLength = 100
            Me.columnOtroDato.MaxLength = 100
            Me.columnAnilla.MaxLength = 100
            Me.columnVaridad.MaxLength = 100
            Me.columnObserevacion.MaxLength = 500
            Me.columnEdad.MaxLength = 100
            Me.columnSexo.MaxLength = 50
            Me.columnOtrodato1.MaxLength = 100
            Me.columnOtrodato2.MaxLength = 100
            Me.columnColoranilla1.MaxLength = 50
            Me.columnColoranilla2.MaxLength = 50
            Me.columnColoranilla3.MaxLength = 50
            Me.columnnodrizanombre.MaxLength = 100
            Me.columnnodrizanumero.MaxLength = 50
            Me.columnnodrizajaula.MaxLength = 50
            Me.columnnodrizanota.MaxLength = 500
            Me.columnnodrzaotro.MaxLength = 100
            Me.columnnodrizaotro2.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewCriasRow() As CriasRow
            Return CType(Me.NewRow,CriasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CriasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CriasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CriasRowChangedEvent) Is Nothing) Then
                RaiseEvent CriasRowChanged(Me, New CriasRowChangeEvent(CType(e.Row,CriasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CriasRowChangingEvent) Is Nothing) Then
                RaiseEvent CriasRowChanging(Me, New CriasRowChangeEvent(CType(e.Row,CriasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CriasRowDeletedEvent) Is Nothing) Then
                RaiseEvent CriasRowDeleted(Me, New CriasRowChangeEvent(CType(e.Row,CriasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CriasRowDeletingEvent) Is Nothing) Then
                RaiseEvent CriasRowDeleting(Me, New CriasRowChangeEvent(CType(e.Row,CriasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveCriasRow(ByVal row As CriasRow)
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
            attribute2.FixedValue = "CriasDataTable"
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
    Partial Public Class EspeciesDataTable
        Inherits Global.System.Data.TypedTableBase(Of EspeciesRow)
        
        Private columnIDespecies As Global.System.Data.DataColumn
        
        Private columnEspecies As Global.System.Data.DataColumn
        
        Private columnEnlaceEspecie As Global.System.Data.DataColumn
        
        Private columnOtrodato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Especies"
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
        Public ReadOnly Property IDespeciesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDespecies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EspeciesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEspecies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EnlaceEspecieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEnlaceEspecie
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property OtrodatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtrodato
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EspeciesRow
            Get
                Return CType(Me.Rows(index),EspeciesRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EspeciesRowChanging As EspeciesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EspeciesRowChanged As EspeciesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EspeciesRowDeleting As EspeciesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event EspeciesRowDeleted As EspeciesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddEspeciesRow(ByVal row As EspeciesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddEspeciesRow(ByVal Especies As String, ByVal EnlaceEspecie As Integer, ByVal Otrodato As String) As EspeciesRow
            Dim rowEspeciesRow As EspeciesRow = CType(Me.NewRow,EspeciesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Especies, EnlaceEspecie, Otrodato}
            rowEspeciesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowEspeciesRow)
            Return rowEspeciesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDespecies(ByVal IDespecies As Integer) As EspeciesRow
            Return CType(Me.Rows.Find(New Object() {IDespecies}),EspeciesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As EspeciesDataTable = CType(MyBase.Clone,EspeciesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New EspeciesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDespecies = MyBase.Columns("IDespecies")
            Me.columnEspecies = MyBase.Columns("Especies")
            Me.columnEnlaceEspecie = MyBase.Columns("EnlaceEspecie")
            Me.columnOtrodato = MyBase.Columns("Otrodato")
        End Sub
        
    End Class
    
End Class
