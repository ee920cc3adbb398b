Option Strict Off
Option Explicit On

Partial Public Class AviCDatosDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NuevaDataTable
        Inherits Global.System.Data.TypedTableBase(Of NuevaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property dato4_300Column() As Global.System.Data.DataColumn
            Get
                Return Me.columndato4_300
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property notaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnota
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
        Public ReadOnly Property marcar3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmarcar3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As NuevaRow
            Get
                Return CType(Me.Rows(index),NuevaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NuevaRowChanging As NuevaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NuevaRowChanged As NuevaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NuevaRowDeleting As NuevaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event NuevaRowDeleted As NuevaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddNuevaRow(ByVal row As NuevaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddNuevaRow(ByVal idnumero As String, ByVal fecha As Date, ByVal fecha2 As Date, ByVal numero As Decimal, ByVal numero2 As Decimal, ByVal moneda As Decimal, ByVal dato1_100 As String, ByVal dato2_100 As String, ByVal dato3_100 As String, ByVal dato4_100 As String, ByVal dato1_200 As String, ByVal dato2_200 As String, ByVal dato3_200 As String, ByVal dato4_200 As String, ByVal dato1_300 As String, ByVal dato2_300 As String, ByVal dato3_300 As String, ByVal dato4_300 As String, ByVal nota As String, ByVal marcar1 As Boolean, ByVal marcar2 As Boolean, ByVal marcar3 As Boolean) As NuevaRow
            Dim rowNuevaRow As NuevaRow = CType(Me.NewRow,NuevaRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idnumero, fecha, fecha2, numero, numero2, moneda, dato1_100, dato2_100, dato3_100, dato4_100, dato1_200, dato2_200, dato3_200, dato4_200, dato1_300, dato2_300, dato3_300, dato4_300, nota, marcar1, marcar2, marcar3}
            rowNuevaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowNuevaRow)
            Return rowNuevaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByIDtabla(ByVal IDtabla As Integer) As NuevaRow
            Return CType(Me.Rows.Find(New Object() {IDtabla}),NuevaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As NuevaDataTable = CType(MyBase.Clone,NuevaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New NuevaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnIDtabla = MyBase.Columns("IDtabla")
            Me.columnidnumero = MyBase.Columns("idnumero")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnfecha2 = MyBase.Columns("fecha2")
            Me.columnnumero = MyBase.Columns("numero")
            Me.columnnumero2 = MyBase.Columns("numero2")
            Me.columnmoneda = MyBase.Columns("moneda")
            Me.columndato1_100 = MyBase.Columns("dato1_100")
            Me.columndato2_100 = MyBase.Columns("dato2_100")
            Me.columndato3_100 = MyBase.Columns("dato3_100")
            Me.columndato4_100 = MyBase.Columns("dato4_100")
            Me.columndato1_200 = MyBase.Columns("dato1_200")
            Me.columndato2_200 = MyBase.Columns("dato2_200")
            Me.columndato3_200 = MyBase.Columns("dato3_200")
            Me.columndato4_200 = MyBase.Columns("dato4_200")
            Me.columndato1_300 = MyBase.Columns("dato1_300")
            Me.columndato2_300 = MyBase.Columns("dato2_300")
            Me.columndato3_300 = MyBase.Columns("dato3_300")
            Me.columndato4_300 = MyBase.Columns("dato4_300")
            Me.columnnota = MyBase.Columns("nota")
            Me.columnmarcar1 = MyBase.Columns("marcar1")
            Me.columnmarcar2 = MyBase.Columns("marcar2")
            Me.columnmarcar3 = MyBase.Columns("marcar3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDtabla = New Global.System.Data.DataColumn("IDtabla", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDtabla)
            Me.columnidnumero = New Global.System.Data.DataColumn("idnumero", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidnumero)
            Me.columnfecha = New Global.System.Data.DataColumn("fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha)
            Me.columnfecha2 = New Global.System.Data.DataColumn("fecha2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfecha2)
            Me.columnnumero = New Global.System.Data.DataColumn("numero", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero)
            Me.columnnumero2 = New Global.System.Data.DataColumn("numero2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumero2)
            Me.columnmoneda = New Global.System.Data.DataColumn("moneda", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmoneda)
            Me.columndato1_100 = New Global.System.Data.DataColumn("dato1_100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato1_100)
            Me.columndato2_100 = New Global.System.Data.DataColumn("dato2_100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato2_100)
            Me.columndato3_100 = New Global.System.Data.DataColumn("dato3_100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato3_100)
            Me.columndato4_100 = New Global.System.Data.DataColumn("dato4_100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato4_100)
            Me.columndato1_200 = New Global.System.Data.DataColumn("dato1_200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato1_200)
            Me.columndato2_200 = New Global.System.Data.DataColumn("dato2_200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato2_200)
            Me.columndato3_200 = New Global.System.Data.DataColumn("dato3_200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato3_200)
            Me.columndato4_200 = New Global.System.Data.DataColumn("dato4_200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato4_200)
            Me.columndato1_300 = New Global.System.Data.DataColumn("dato1_300", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato1_300)
            Me.columndato2_300 = New Global.System.Data.DataColumn("dato2_300", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato2_300)
            Me.columndato3_300 = New Global.System.Data.DataColumn("dato3_300", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato3_300)
            Me.columndato4_300 = New Global.System.Data.DataColumn("dato4_300", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndato4_300)
            Me.columnnota = New Global.System.Data.DataColumn("nota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnota)
            Me.columnmarcar1 = New Global.System.Data.DataColumn("marcar1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcar1)
            Me.columnmarcar2 = New Global.System.Data.DataColumn("marcar2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcar2)
            Me.columnmarcar3 = New Global.System.Data.DataColumn("marcar3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcar3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDtabla}, true))
            Me.columnIDtabla.AutoIncrement = true
            Me.columnIDtabla.AutoIncrementSeed = -1
            Me.columnIDtabla.AutoIncrementStep = -1
            Me.columnIDtabla.AllowDBNull = false
            Me.columnIDtabla.ReadOnly = true
            Me.columnIDtabla.Unique = true
            Me.columnidnumero.MaxLength = 100
            Me.columndato1_100.MaxLength = 100
            Me.columndato2_100.MaxLength = 100
            Me.columndato3_100.MaxLength = 100
            Me.columndato4_100.MaxLength = 100
            Me.columndato1_200.MaxLength = 200
            Me.columndato2_200.MaxLength = 200
            Me.columndato3_200.MaxLength = 200
            Me.columndato4_200.MaxLength = 200
            Me.columndato1_300.MaxLength = 300
            Me.columndato2_300.MaxLength = 300
            Me.columndato3_300.MaxLength = 300
            Me.columndato4_300.MaxLength = 300
            Me.columnnota.MaxLength = 500
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewNuevaRow() As NuevaRow
            Return CType(Me.NewRow,NuevaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New NuevaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(NuevaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.NuevaRowChangedEvent) Is Nothing) Then
                RaiseEvent NuevaRowChanged(Me, New NuevaRowChangeEvent(CType(e.Row,NuevaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.NuevaRowChangingEvent) Is Nothing) Then
                RaiseEvent NuevaRowChanging(Me, New NuevaRowChangeEvent(CType(e.Row,NuevaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.NuevaRowDeletedEvent) Is Nothing) Then
                RaiseEvent NuevaRowDeleted(Me, New NuevaRowChangeEvent(CType(e.Row,NuevaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.NuevaRowDeletingEvent) Is Nothing) Then
                RaiseEvent NuevaRowDeleting(Me, New NuevaRowChangeEvent(CType(e.Row,NuevaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveNuevaRow(ByVal row As NuevaRow)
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
            attribute2.FixedValue = "NuevaDataTable"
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
    Partial Public Class PajarosDataTable
        Inherits Global.System.Data.TypedTableBase(Of PajarosRow)
        
        Private columnIDpajaros As Global.System.Data.DataColumn
        
        Private columnCriador As Global.System.Data.DataColumn
        
        Private columnJaula As Global.System.Data.DataColumn
        
        Private columnPajaro As Global.System.Data.DataColumn
        
        Private columnAnilla As Global.System.Data.DataColumn
        
        Private columnAño As Global.System.Data.DataColumn
        
        Private columnSexo As Global.System.Data.DataColumn
        
        Private columnVariedad As Global.System.Data.DataColumn
        
        Private columnEstado As Global.System.Data.DataColumn
        
        Private columnPrecioCompra As Global.System.Data.DataColumn
        
        Private columnPrecioVenta As Global.System.Data.DataColumn
        
        Private columnNota As Global.System.Data.DataColumn
        
        Private columnPadres As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnColor2 As Global.System.Data.DataColumn
        
        Private columnColor3 As Global.System.Data.DataColumn
        
        Private columnFechaNacimiento As Global.System.Data.DataColumn
        
        Private columnCanto As Global.System.Data.DataColumn
        
        Private columnVideo As Global.System.Data.DataColumn
        
        Private columnAudio As Global.System.Data.DataColumn
        
        Private columnPlumaje As Global.System.Data.DataColumn
        
        Private columnGenetica As Global.System.Data.DataColumn
        
        Private columnFisico As Global.System.Data.DataColumn
        
        Private columnHabito As Global.System.Data.DataColumn
        
        Private columnAlimentacion As Global.System.Data.DataColumn
        
        Private columnTratamiento As Global.System.Data.DataColumn
        
        Private columnCampo1 As Global.System.Data.DataColumn
        
        Private columnCampo2 As Global.System.Data.DataColumn
        
        Private columnCampo3 As Global.System.Data.DataColumn
        
        Private columnMarcar1 As Global.System.Data.DataColumn
        
        Private columnMarcar2 As Global.System.Data.DataColumn
        
        Private columnEnlacePajaro As Global.System.Data.DataColumn
        
        Private columnFoto As Global.System.Data.DataColumn
        
        Private columnFTemporada As Global.System.Data.DataColumn
        
        Private columnFCriador As Global.System.Data.DataColumn
        
        Private columnFPadre As Global.System.Data.DataColumn
        
        Private columnFPadreAnilla As Global.System.Data.DataColumn
        
        Private columnFPadreAño As Global.System.Data.DataColumn
        
        Private columnFPadreVariedad As Global.System.Data.DataColumn
        
        Private columnFPadreAbuelo As Global.System.Data.DataColumn
        
        Private columnFPadreOtro500 As Global.System.Data.DataColumn
        
        Private columnFPadre2Otro100 As Global.System.Data.DataColumn
        
        Private columnFMadre As Global.System.Data.DataColumn
        
        Private columnFMadreAnilla As Global.System.Data.DataColumn
        
        Private columnFMadreAño As Global.System.Data.DataColumn
        
        Private columnFMadreVariedad As Global.System.Data.DataColumn
        
        Private columnFMadreAbuelo As Global.System.Data.DataColumn
        
        Private columnFMadreOtro500 As Global.System.Data.DataColumn
        
        Private columnFMadre2Otro100 As Global.System.Data.DataColumn
        
        Private column1Nuevo200 As Global.System.Data.DataColumn
        
        Private column2Nuevo200 As Global.System.Data.DataColumn
        
        Private column3Nuevo200 As Global.System.Data.DataColumn
        
        Private column4Nuevo200 As Global.System.Data.DataColumn
        
        Private column5Nuevo200 As Global.System.Data.DataColumn
        
        Private column6Nuevo200 As Global.System.Data.DataColumn
        
        Private column7Nuevo200 As Global.System.Data.DataColumn
        
        Private column8Nuevo200 As Global.System.Data.DataColumn
        
        Private column9Nuevo200 As Global.System.Data.DataColumn
        
        Private column10Nuevo200 As Global.System.Data.DataColumn
        
        Private column11Nuevo200 As Global.System.Data.DataColumn
        
        Private column12Nuevo200 As Global.System.Data.DataColumn
        
        Private columnNuevNOTA450 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Pajaros"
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
        Public ReadOnly Property IDpajarosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDpajaros
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CriadorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCriador
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JaulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJaula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PajaroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPajaro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AnillaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnilla
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AñoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAño
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SexoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSexo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VariedadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariedad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrecioCompraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioCompra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PrecioVentaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioVenta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNota
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PadresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPadres
            End Get
        End Property
        
    End Class
    
End Class
