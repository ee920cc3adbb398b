Partial Public Class AviCDatosDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PajarosDataTable
        Inherits Global.System.Data.TypedTableBase(Of PajarosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnIDpajaros = New Global.System.Data.DataColumn("IDpajaros", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDpajaros)
            Me.columnCriador = New Global.System.Data.DataColumn("Criador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCriador)
            Me.columnJaula = New Global.System.Data.DataColumn("Jaula", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJaula)
            Me.columnPajaro = New Global.System.Data.DataColumn("Pajaro", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPajaro)
            Me.columnAnilla = New Global.System.Data.DataColumn("Anilla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnilla)
            Me.columnAño = New Global.System.Data.DataColumn("Año", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAño)
            Me.columnSexo = New Global.System.Data.DataColumn("Sexo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSexo)
            Me.columnVariedad = New Global.System.Data.DataColumn("Variedad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariedad)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnPrecioCompra = New Global.System.Data.DataColumn("PrecioCompra", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioCompra)
            Me.columnPrecioVenta = New Global.System.Data.DataColumn("PrecioVenta", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioVenta)
            Me.columnNota = New Global.System.Data.DataColumn("Nota", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNota)
            Me.columnPadres = New Global.System.Data.DataColumn("Padres", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPadres)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnColor2 = New Global.System.Data.DataColumn("Color2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor2)
            Me.columnColor3 = New Global.System.Data.DataColumn("Color3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor3)
            Me.columnFechaNacimiento = New Global.System.Data.DataColumn("FechaNacimiento", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaNacimiento)
            Me.columnCanto = New Global.System.Data.DataColumn("Canto", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanto)
            Me.columnVideo = New Global.System.Data.DataColumn("Video", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVideo)
            Me.columnAudio = New Global.System.Data.DataColumn("Audio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAudio)
            Me.columnPlumaje = New Global.System.Data.DataColumn("Plumaje", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlumaje)
            Me.columnGenetica = New Global.System.Data.DataColumn("Genetica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenetica)
            Me.columnFisico = New Global.System.Data.DataColumn("Fisico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFisico)
            Me.columnHabito = New Global.System.Data.DataColumn("Habito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHabito)
            Me.columnAlimentacion = New Global.System.Data.DataColumn("Alimentacion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlimentacion)
            Me.columnTratamiento = New Global.System.Data.DataColumn("Tratamiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTratamiento)
            Me.columnCampo1 = New Global.System.Data.DataColumn("Campo1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo1)
            Me.columnCampo2 = New Global.System.Data.DataColumn("Campo2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo2)
            Me.columnCampo3 = New Global.System.Data.DataColumn("Campo3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCampo3)
            Me.columnMarcar1 = New Global.System.Data.DataColumn("Marcar1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcar1)
            Me.columnMarcar2 = New Global.System.Data.DataColumn("Marcar2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMarcar2)
            Me.columnEnlacePajaro = New Global.System.Data.DataColumn("EnlacePajaro", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEnlacePajaro)
            Me.columnFoto = New Global.System.Data.DataColumn("Foto", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFoto)
            Me.columnFTemporada = New Global.System.Data.DataColumn("FTemporada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFTemporada)
            Me.columnFCriador = New Global.System.Data.DataColumn("FCriador", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCriador)
            Me.columnFPadre = New Global.System.Data.DataColumn("FPadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPadre)
            Me.columnFPadreAnilla = New Global.System.Data.DataColumn("FPadreAnilla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPadreAnilla)
            Me.columnFPadreAño = New Global.System.Data.DataColumn("FPadreAño", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPadreAño)
            Me.columnFPadreVariedad = New Global.System.Data.DataColumn("FPadreVariedad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPadreVariedad)
            Me.columnFPadreAbuelo = New Global.System.Data.DataColumn("FPadreAbuelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPadreAbuelo)
            Me.columnFPadreOtro500 = New Global.System.Data.DataColumn("FPadreOtro500", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPadreOtro500)
            Me.columnFPadre2Otro100 = New Global.System.Data.DataColumn("FPadre2Otro100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFPadre2Otro100)
            Me.columnFMadre = New Global.System.Data.DataColumn("FMadre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMadre)
            Me.columnFMadreAnilla = New Global.System.Data.DataColumn("FMadreAnilla", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMadreAnilla)
            Me.columnFMadreAño = New Global.System.Data.DataColumn("FMadreAño", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMadreAño)
            Me.columnFMadreVariedad = New Global.System.Data.DataColumn("FMadreVariedad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMadreVariedad)
            Me.columnFMadreAbuelo = New Global.System.Data.DataColumn("FMadreAbuelo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMadreAbuelo)
            Me.columnFMadreOtro500 = New Global.System.Data.DataColumn("FMadreOtro500", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMadreOtro500)
            Me.columnFMadre2Otro100 = New Global.System.Data.DataColumn("FMadre2Otro100", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFMadre2Otro100)
            Me.column1Nuevo200 = New Global.System.Data.DataColumn("1Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column1Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column1Nuevo200")
            Me.column1Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "1Nuevo200")
            MyBase.Columns.Add(Me.column1Nuevo200)
            Me.column2Nuevo200 = New Global.System.Data.DataColumn("2Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column2Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column2Nuevo200")
            Me.column2Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "2Nuevo200")
            MyBase.Columns.Add(Me.column2Nuevo200)
            Me.column3Nuevo200 = New Global.System.Data.DataColumn("3Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column3Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column3Nuevo200")
            Me.column3Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "3Nuevo200")
            MyBase.Columns.Add(Me.column3Nuevo200)
            Me.column4Nuevo200 = New Global.System.Data.DataColumn("4Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column4Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column4Nuevo200")
            Me.column4Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "4Nuevo200")
            MyBase.Columns.Add(Me.column4Nuevo200)
            Me.column5Nuevo200 = New Global.System.Data.DataColumn("5Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column5Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5Nuevo200")
            Me.column5Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "5Nuevo200")
            MyBase.Columns.Add(Me.column5Nuevo200)
            Me.column6Nuevo200 = New Global.System.Data.DataColumn("6Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column6Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column6Nuevo200")
            Me.column6Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "6Nuevo200")
            MyBase.Columns.Add(Me.column6Nuevo200)
            Me.column7Nuevo200 = New Global.System.Data.DataColumn("7Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column7Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column7Nuevo200")
            Me.column7Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "7Nuevo200")
            MyBase.Columns.Add(Me.column7Nuevo200)
            Me.column8Nuevo200 = New Global.System.Data.DataColumn("8Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column8Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column8Nuevo200")
            Me.column8Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "8Nuevo200")
            MyBase.Columns.Add(Me.column8Nuevo200)
            Me.column9Nuevo200 = New Global.System.Data.DataColumn("9Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column9Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column9Nuevo200")
            Me.column9Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "9Nuevo200")
            MyBase.Columns.Add(Me.column9Nuevo200)
            Me.column10Nuevo200 = New Global.System.Data.DataColumn("10Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column10Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column10Nuevo200")
            Me.column10Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "10Nuevo200")
            MyBase.Columns.Add(Me.column10Nuevo200)
            Me.column11Nuevo200 = New Global.System.Data.DataColumn("11Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column11Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column11Nuevo200")
            Me.column11Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "11Nuevo200")
            MyBase.Columns.Add(Me.column11Nuevo200)
            Me.column12Nuevo200 = New Global.System.Data.DataColumn("12Nuevo200", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column12Nuevo200.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column12Nuevo200")
            Me.column12Nuevo200.ExtendedProperties.Add("Generator_UserColumnName", "12Nuevo200")
            MyBase.Columns.Add(Me.column12Nuevo200)
            Me.columnNuevNOTA450 = New Global.System.Data.DataColumn("NuevNOTA450", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNuevNOTA450)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDpajaros}, true))
            Me.columnIDpajaros.AutoIncrement = true
            Me.columnIDpajaros.AutoIncrementSeed = -1
            Me.columnIDpajaros.AutoIncrementStep = -1
            Me.columnIDpajaros.AllowDBNull = false
            Me.columnIDpajaros.ReadOnly = true
            Me.columnIDpajaros.Unique = true
            Me.columnCriador.MaxLength = 100
            Me.columnJaula.MaxLength = 50
            Me.columnPajaro.MaxLength = 100
            Me.columnAnilla.MaxLength = 450
            Me.columnAño.MaxLength = 50
            Me.columnSexo.MaxLength = 10
            Me.columnVariedad.MaxLength = 200
            Me.columnEstado.MaxLength = 100
            Me.columnNota.MaxLength = 500
            Me.columnPadres.MaxLength = 100
            Me.columnColor.MaxLength = 50
            Me.columnColor2.MaxLength = 50
            Me.columnColor3.MaxLength = 50
            Me.columnCanto.MaxLength = 300
            Me.columnVideo.MaxLength = 250
            Me.columnAudio.MaxLength = 250
            Me.columnPlumaje.MaxLength = 300
            Me.columnGenetica.MaxLength = 300
            Me.columnFisico.MaxLength = 300
            Me.columnHabito.MaxLength = 300
            Me.columnAlimentacion.MaxLength = 300
            Me.columnTratamiento.MaxLength = 300
            Me.columnCampo1.MaxLength = 450
            Me.columnCampo2.MaxLength = 100
            Me.columnCampo3.MaxLength = 400
            Me.columnFTemporada.MaxLength = 50
            Me.columnFCriador.MaxLength = 400
            Me.columnFPadre.MaxLength = 100
            Me.columnFPadreAnilla.MaxLength = 100
            Me.columnFPadreAño.MaxLength = 100
            Me.columnFPadreVariedad.MaxLength = 300
            Me.columnFPadreAbuelo.MaxLength = 100
            Me.columnFPadreOtro500.MaxLength = 500
            Me.columnFPadre2Otro100.MaxLength = 400
            Me.columnFMadre.MaxLength = 100
            Me.columnFMadreAnilla.MaxLength = 100
            Me.columnFMadreAño.MaxLength = 100
            Me.columnFMadreVariedad.MaxLength = 300
            Me.columnFMadreAbuelo.MaxLength = 100
            Me.columnFMadreOtro500.MaxLength = 500
            Me.columnFMadre2Otro100.MaxLength = 400
            Me.column1Nuevo200.MaxLength = 200
            Me.column2Nuevo200.MaxLength = 200
            Me.column3Nuevo200.MaxLength = 200
            Me.column4Nuevo200.MaxLength = 200
            Me.column5Nuevo200.MaxLength = 200
            Me.column6Nuevo200.MaxLength = 200
            Me.column7Nuevo200.MaxLength = 200
            Me.column8Nuevo200.MaxLength = 200
            Me.column9Nuevo200.MaxLength = 200
            Me.column10Nuevo200.MaxLength = 200
            Me.column11Nuevo200.MaxLength = 200
            Me.column12Nuevo200.MaxLength = 200
            Me.columnNuevNOTA450.MaxLength = 450
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewPajarosRow() As PajarosRow
            Return CType(Me.NewRow,PajarosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PajarosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PajarosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PajarosRowChangedEvent) Is Nothing) Then
                RaiseEvent PajarosRowChanged(Me, New PajarosRowChangeEvent(CType(e.Row,PajarosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PajarosRowChangingEvent) Is Nothing) Then
                RaiseEvent PajarosRowChanging(Me, New PajarosRowChangeEvent(CType(e.Row,PajarosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PajarosRowDeletedEvent) Is Nothing) Then
                RaiseEvent PajarosRowDeleted(Me, New PajarosRowChangeEvent(CType(e.Row,PajarosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PajarosRowDeletingEvent) Is Nothing) Then
                RaiseEvent PajarosRowDeleting(Me, New PajarosRowChangeEvent(CType(e.Row,PajarosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovePajarosRow(ByVal row As PajarosRow)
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
            attribute2.FixedValue = "PajarosDataTable"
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
    Partial Public Class ParejasDataTable
        Inherits Global.System.Data.TypedTableBase(Of ParejasRow)
        
        Private columnIDparejas As Global.System.Data.DataColumn
        
        Private columnCriador As Global.System.Data.DataColumn
        
        Private columnJaula As Global.System.Data.DataColumn
        
        Private columnPareja As Global.System.Data.DataColumn
        
        Private columnFechaEmparjamiento As Global.System.Data.DataColumn
        
        Private columnPadre As Global.System.Data.DataColumn
        
        Private columnN_padre As Global.System.Data.DataColumn
        
        Private columnAnillaPadre As Global.System.Data.DataColumn
        
        Private columnAñoPadre As Global.System.Data.DataColumn
        
        Private columnNotaPadre As Global.System.Data.DataColumn
        
        Private columnMadre As Global.System.Data.DataColumn
        
        Private columnN_madre As Global.System.Data.DataColumn
        
        Private columnAnillaMadre As Global.System.Data.DataColumn
        
        Private columnAñoMadre As Global.System.Data.DataColumn
        
        Private columnNotaMadre As Global.System.Data.DataColumn
        
        Private columnotrodatopadre As Global.System.Data.DataColumn
        
        Private columnotrodatopadre2 As Global.System.Data.DataColumn
        
        Private columnotrodatomadre As Global.System.Data.DataColumn
        
        Private columnotrodatomadre2 As Global.System.Data.DataColumn
        
        Private columnmarcar1 As Global.System.Data.DataColumn
        
        Private columnmarcar2 As Global.System.Data.DataColumn
        
        Private columnEnlaceParejas As Global.System.Data.DataColumn
        
        Private columnnumeropareja As Global.System.Data.DataColumn
        
        Private columntratamiento1 As Global.System.Data.DataColumn
        
        Private columntratamiento2 As Global.System.Data.DataColumn
        
        Private columntratamiento3 As Global.System.Data.DataColumn
        
        Private columntratamiento4 As Global.System.Data.DataColumn
        
        Private columntratadias1 As Global.System.Data.DataColumn
        
        Private columntratadias2 As Global.System.Data.DataColumn
        
        Private columntratadias3 As Global.System.Data.DataColumn
        
        Private columntratadias4 As Global.System.Data.DataColumn
        
        Private columntratafecha1 As Global.System.Data.DataColumn
        
        Private columntratafecha2 As Global.System.Data.DataColumn
        
        Private columntratafecha3 As Global.System.Data.DataColumn
        
        Private columntratafecha4 As Global.System.Data.DataColumn
        
        Private columnFotoPadre As Global.System.Data.DataColumn
        
        Private columnFotoMadre As Global.System.Data.DataColumn
        
        Private column1nuevoPar200 As Global.System.Data.DataColumn
        
        Private column2nuevoPar200 As Global.System.Data.DataColumn
        
        Private column3nuevoPar200 As Global.System.Data.DataColumn
        
        Private column4nuevoPar200 As Global.System.Data.DataColumn
        
        Private column5nuevoPar200 As Global.System.Data.DataColumn
        
        Private column6nuevoPar200 As Global.System.Data.DataColumn
        
        Private column7nuevoPar200 As Global.System.Data.DataColumn
        
        Private column8nuevoPar200 As Global.System.Data.DataColumn
        
        Private column9nuevoPar200 As Global.System.Data.DataColumn
        
        Private column10nuevoPar200 As Global.System.Data.DataColumn
        
        Private column11nuevoPar200 As Global.System.Data.DataColumn
        
        Private column12nuevoPar200 As Global.System.Data.DataColumn
        
        Private columnNueNotaPare450 As Global.System.Data.DataColumn
        
        Private columnnuevocriadores200 As Global.System.Data.DataColumn
        
        Private column2nuevocriadores200 As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ParejasRowChanging As ParejasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ParejasRowChanged As ParejasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ParejasRowDeleting As ParejasRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ParejasRowDeleted As ParejasRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Parejas"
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
        Public ReadOnly Property IDparejasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDparejas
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
        Public ReadOnly Property ParejaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPareja
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FechaEmparjamientoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaEmparjamiento
            End Get
        End Property
        
    End Class
    
End Class
