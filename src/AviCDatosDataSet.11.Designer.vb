Option Strict Off
Option Explicit On

Partial Public Class AviCDatosDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ParejasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParejasRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDparejas = New Global.System.Data.DataColumn("IDparejas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDparejas)
            Me.columnCriador = New Global.System.Data.DataColumn("Criador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCriador)
            Me.columnJaula = New Global.System.Data.DataColumn("Jaula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJaula)
            Me.columnPareja = New Global.System.Data.DataColumn("Pareja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPareja)
            Me.columnFechaEmparjamiento = New Global.System.Data.DataColumn("FechaEmparjamiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaEmparjamiento)
            Me.columnPadre = New Global.System.Data.DataColumn("Padre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPadre)
            Me.columnN_padre = New Global.System.Data.DataColumn("N_padre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_padre)
            Me.columnAnillaPadre = New Global.System.Data.DataColumn("AnillaPadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnillaPadre)
            Me.columnAñoPadre = New Global.System.Data.DataColumn("AñoPadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAñoPadre)
            Me.columnNotaPadre = New Global.System.Data.DataColumn("NotaPadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotaPadre)
            Me.columnMadre = New Global.System.Data.DataColumn("Madre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMadre)
            Me.columnN_madre = New Global.System.Data.DataColumn("N_madre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_madre)
            Me.columnAnillaMadre = New Global.System.Data.DataColumn("AnillaMadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnillaMadre)
            Me.columnAñoMadre = New Global.System.Data.DataColumn("AñoMadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAñoMadre)
            Me.columnNotaMadre = New Global.System.Data.DataColumn("NotaMadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotaMadre)
            Me.columnotrodatopadre = New Global.System.Data.DataColumn("otrodatopadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotrodatopadre)
            Me.columnotrodatopadre2 = New Global.System.Data.DataColumn("otrodatopadre2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotrodatopadre2)
            Me.columnotrodatomadre = New Global.System.Data.DataColumn("otrodatomadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotrodatomadre)
            Me.columnotrodatomadre2 = New Global.System.Data.DataColumn("otrodatomadre2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnotrodatomadre2)
            Me.columnmarcar1 = New Global.System.Data.DataColumn("marcar1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcar1)
            Me.columnmarcar2 = New Global.System.Data.DataColumn("marcar2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmarcar2)
            Me.columnEnlaceParejas = New Global.System.Data.DataColumn("EnlaceParejas", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnlaceParejas)
            Me.columnnumeropareja = New Global.System.Data.DataColumn("numeropareja", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumeropareja)
            Me.columntratamiento1 = New Global.System.Data.DataColumn("tratamiento1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratamiento1)
            Me.columntratamiento2 = New Global.System.Data.DataColumn("tratamiento2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratamiento2)
            Me.columntratamiento3 = New Global.System.Data.DataColumn("tratamiento3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratamiento3)
            Me.columntratamiento4 = New Global.System.Data.DataColumn("tratamiento4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratamiento4)
            Me.columntratadias1 = New Global.System.Data.DataColumn("tratadias1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratadias1)
            Me.columntratadias2 = New Global.System.Data.DataColumn("tratadias2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratadias2)
            Me.columntratadias3 = New Global.System.Data.DataColumn("tratadias3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratadias3)
            Me.columntratadias4 = New Global.System.Data.DataColumn("tratadias4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratadias4)
            Me.columntratafecha1 = New Global.System.Data.DataColumn("tratafecha1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratafecha1)
            Me.columntratafecha2 = New Global.System.Data.DataColumn("tratafecha2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratafecha2)
            Me.columntratafecha3 = New Global.System.Data.DataColumn("tratafecha3", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratafecha3)
            Me.columntratafecha4 = New Global.System.Data.DataColumn("tratafecha4", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntratafecha4)
            Me.columnFotoPadre = New Global.System.Data.DataColumn("FotoPadre", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFotoPadre)
            Me.columnFotoMadre = New Global.System.Data.DataColumn("FotoMadre", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFotoMadre)
            Me.column1nuevoPar200 = New Global.System.Data.DataColumn("1nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column1nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1nuevoPar200")
            Me.column1nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "1nuevoPar200")
            MyBase.Columns.Add(Me.column1nuevoPar200)
            Me.column2nuevoPar200 = New Global.System.Data.DataColumn("2nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2nuevoPar200")
            Me.column2nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "2nuevoPar200")
            MyBase.Columns.Add(Me.column2nuevoPar200)
            Me.column3nuevoPar200 = New Global.System.Data.DataColumn("3nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3nuevoPar200")
            Me.column3nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "3nuevoPar200")
            MyBase.Columns.Add(Me.column3nuevoPar200)
            Me.column4nuevoPar200 = New Global.System.Data.DataColumn("4nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column4nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column4nuevoPar200")
            Me.column4nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "4nuevoPar200")
            MyBase.Columns.Add(Me.column4nuevoPar200)
            Me.column5nuevoPar200 = New Global.System.Data.DataColumn("5nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column5nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5nuevoPar200")
            Me.column5nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "5nuevoPar200")
            MyBase.Columns.Add(Me.column5nuevoPar200)
            Me.column6nuevoPar200 = New Global.System.Data.DataColumn("6nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column6nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column6nuevoPar200")
            Me.column6nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "6nuevoPar200")
            MyBase.Columns.Add(Me.column6nuevoPar200)
            Me.column7nuevoPar200 = New Global.System.Data.DataColumn("7nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column7nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7nuevoPar200")
            Me.column7nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "7nuevoPar200")
            MyBase.Columns.Add(Me.column7nuevoPar200)
            Me.column8nuevoPar200 = New Global.System.Data.DataColumn("8nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column8nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column8nuevoPar200")
            Me.column8nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "8nuevoPar200")
            MyBase.Columns.Add(Me.column8nuevoPar200)
            Me.column9nuevoPar200 = New Global.System.Data.DataColumn("9nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column9nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column9nuevoPar200")
            Me.column9nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "9nuevoPar200")
            MyBase.Columns.Add(Me.column9nuevoPar200)
            Me.column10nuevoPar200 = New Global.System.Data.DataColumn("10nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column10nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10nuevoPar200")
            Me.column10nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "10nuevoPar200")
            MyBase.Columns.Add(Me.column10nuevoPar200)
            Me.column11nuevoPar200 = New Global.System.Data.DataColumn("11nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column11nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column11nuevoPar200")
            Me.column11nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "11nuevoPar200")
            MyBase.Columns.Add(Me.column11nuevoPar200)
            Me.column12nuevoPar200 = New Global.System.Data.DataColumn("12nuevoPar200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column12nuevoPar200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column12nuevoPar200")
            Me.column12nuevoPar200.ExtendedProperties.Add("Generator_UserColumnName", "12nuevoPar200")
            MyBase.Columns.Add(Me.column12nuevoPar200)
            Me.columnNueNotaPare450 = New Global.System.Data.DataColumn("NueNotaPare450", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNueNotaPare450)
            Me.columnnuevocriadores200 = New Global.System.Data.DataColumn("nuevocriadores200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnuevocriadores200)
            Me.column2nuevocriadores200 = New Global.System.Data.DataColumn("2nuevocriadores200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2nuevocriadores200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2nuevocriadores200")
            Me.column2nuevocriadores200.ExtendedProperties.Add("Generator_UserColumnName", "2nuevocriadores200")
            MyBase.Columns.Add(Me.column2nuevocriadores200)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDparejas}, true))
            Me.columnIDparejas.AutoIncrement = true
            Me.columnIDparejas.AutoIncrementSeed = -1
            Me.columnIDparejas.AutoIncrementStep = -1
            Me.columnIDparejas.AllowDBNull = false
            Me.columnIDparejas.ReadOnly = true
            Me.columnIDparejas.Unique = true
            Me.columnCriador.MaxLength = 100
            Me.columnJaula.MaxLength = 50
            Me.columnPareja.MaxLength = 100
            Me.columnPadre.MaxLength = 100
            Me.columnN_padre.MaxLength = 100
            Me.columnAnillaPadre.MaxLength = 50
            Me.columnAñoPadre.MaxLength = 50
            Me.columnNotaPadre.MaxLength = 500
            Me.columnMadre.MaxLength = 100
            Me.columnN_madre.MaxLength = 100
            Me.columnAnillaMadre.MaxLength = 50
            Me.columnAñoMadre.MaxLength = 50
            Me.columnNotaMadre.MaxLength = 500
            Me.columnotrodatopadre.MaxLength = 100
            Me.columnotrodatopadre2.MaxLength = 100
            Me.columnotrodatomadre.MaxLength = 100
            Me.columnotrodatomadre2.MaxLength = 100
            Me.columnnumeropareja.MaxLength = 20
            Me.columntratamiento1.MaxLength = 500
            Me.columntratamiento2.MaxLength = 650
            Me.columntratamiento3.MaxLength = 650
            Me.columntratamiento4.MaxLength = 500
            Me.columntratadias1.MaxLength = 20
            Me.columntratadias2.MaxLength = 20
            Me.columntratadias3.MaxLength = 20
            Me.columntratadias4.MaxLength = 20
            Me.column1nuevoPar200.MaxLength = 200
            Me.column2nuevoPar200.MaxLength = 200
            Me.column3nuevoPar200.MaxLength = 200
            Me.column4nuevoPar200.MaxLength = 200
            Me.column5nuevoPar200.MaxLength = 200
            Me.column6nuevoPar200.MaxLength = 200
            Me.column7nuevoPar200.MaxLength = 200
            Me.column8nuevoPar200.MaxLength = 200
            Me.column9nuevoPar200.MaxLength = 200
            Me.column10nuevoPar200.MaxLength = 200
            Me.column11nuevoPar200.MaxLength = 200
            Me.column12nuevoPar200.MaxLength = 200
            Me.columnNueNotaPare450.MaxLength = 450
            Me.columnnuevocriadores200.MaxLength = 200
            Me.column2nuevocriadores200.MaxLength = 200
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewParejasRow() As ParejasRow
            Return CType(Me.NewRow,ParejasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ParejasRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ParejasRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ParejasRowChangedEvent) Is Nothing) Then
                RaiseEvent ParejasRowChanged(Me, New ParejasRowChangeEvent(CType(e.Row,ParejasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ParejasRowChangingEvent) Is Nothing) Then
                RaiseEvent ParejasRowChanging(Me, New ParejasRowChangeEvent(CType(e.Row,ParejasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ParejasRowDeletedEvent) Is Nothing) Then
                RaiseEvent ParejasRowDeleted(Me, New ParejasRowChangeEvent(CType(e.Row,ParejasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ParejasRowDeletingEvent) Is Nothing) Then
                RaiseEvent ParejasRowDeleting(Me, New ParejasRowChangeEvent(CType(e.Row,ParejasRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveParejasRow(ByVal row As ParejasRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AviCDatosDataSet = New AviCDatosDataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ParejasDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class PuestasDataTable
        Inherits Global.System.Data.TypedTableBase(Of PuestasRow)
        
        Private columnIDpuestas As Global.System.Data.DataColumn
        
        Private columnN_puesta As Global.System.Data.DataColumn
        
        Private columnFechaInicio As Global.System.Data.DataColumn
        
        Private columnFechaFinal As Global.System.Data.DataColumn
        
        Private columnFechaPuesta As Global.System.Data.DataColumn
        
        Private columnHuevos As Global.System.Data.DataColumn
        
        Private columnHuevosBuenos As Global.System.Data.DataColumn
        
        Private columnHuevosMalos As Global.System.Data.DataColumn
        
        Private columnNacidos As Global.System.Data.DataColumn
        
        Private columnFechaNacer As Global.System.Data.DataColumn
        
        Private columnFechaAnillar As Global.System.Data.DataColumn
        
        Private columnFechaSalir As Global.System.Data.DataColumn
        
        Private columnNotaDePuesta As Global.System.Data.DataColumn
        
        Private columnMarca1 As Global.System.Data.DataColumn
        
        Private columnMarca2 As Global.System.Data.DataColumn
        
        Private columnOtrodato1 As Global.System.Data.DataColumn
        
        Private columnOtrodato2 As Global.System.Data.DataColumn
        
        Private columnOtrodato3 As Global.System.Data.DataColumn
        
        Private columnEnlacePuesta As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Puestas"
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
        Public ReadOnly Property IDpuestasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDpuestas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_puestaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_puesta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaInicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaInicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaFinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFinal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaPuestaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaPuesta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HuevosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuevos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HuevosBuenosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuevosBuenos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HuevosMalosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHuevosMalos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NacidosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNacidos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaNacerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaNacer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaAnillarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaAnillar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaSalirColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaSalir
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NotaDePuestaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotaDePuesta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Marca1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Marca2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarca2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Otrodato1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtrodato1
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PuestasRowChanging As PuestasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PuestasRowChanged As PuestasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PuestasRowDeleting As PuestasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event PuestasRowDeleted As PuestasRowChangeEventHandler
        
    End Class
    
End Class
