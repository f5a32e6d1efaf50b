Option Strict Off
Option Explicit On

Partial Friend Class EpikriseDS
    Inherits Global.System.Data.DataSet
    
    Partial Friend Class tbl_BehandlingsSerieDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_BehandlingsSerieRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPasientRegisterID = New Global.System.Data.DataColumn("PasientRegisterID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasientRegisterID)
            Me.columnHenvistInstitusjonID = New Global.System.Data.DataColumn("HenvistInstitusjonID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenvistInstitusjonID)
            Me.columnHenvisningsDato = New Global.System.Data.DataColumn("HenvisningsDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenvisningsDato)
            Me.columnHenvistFraID1 = New Global.System.Data.DataColumn("HenvistFraID1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenvistFraID1)
            Me.columnHenvistFraID2 = New Global.System.Data.DataColumn("HenvistFraID2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenvistFraID2)
            Me.columnYrkesskade = New Global.System.Data.DataColumn("Yrkesskade", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYrkesskade)
            Me.columnFribehandling = New Global.System.Data.DataColumn("Fribehandling", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFribehandling)
            Me.columnStartDato = New Global.System.Data.DataColumn("StartDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDato)
            Me.columnSluttDato = New Global.System.Data.DataColumn("SluttDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSluttDato)
            Me.columnSykemeldt_før_behandling = New Global.System.Data.DataColumn("Sykemeldt før behandling", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykemeldt_før_behandling)
            Me.columnSykemeldtUnderBehandling = New Global.System.Data.DataColumn("SykemeldtUnderBehandling", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykemeldtUnderBehandling)
            Me.columnSykemeldtEtterBehandling = New Global.System.Data.DataColumn("SykemeldtEtterBehandling", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykemeldtEtterBehandling)
            Me.columnLegens_diagnose = New Global.System.Data.DataColumn("Legens diagnose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLegens_diagnose)
            Me.columnDiagnoseGruppe1 = New Global.System.Data.DataColumn("DiagnoseGruppe1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseGruppe1)
            Me.columnDiagnoseKode1 = New Global.System.Data.DataColumn("DiagnoseKode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseKode1)
            Me.columnDiagnoseGruppe2 = New Global.System.Data.DataColumn("DiagnoseGruppe2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseGruppe2)
            Me.columnDiagnoseKode2 = New Global.System.Data.DataColumn("DiagnoseKode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseKode2)
            Me.columnDiagnoseGruppe3 = New Global.System.Data.DataColumn("DiagnoseGruppe3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseGruppe3)
            Me.columnDiagnoseKode3 = New Global.System.Data.DataColumn("DiagnoseKode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseKode3)
            Me.columnHenvistAnt = New Global.System.Data.DataColumn("HenvistAnt", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenvistAnt)
            Me.columnTerapeutID = New Global.System.Data.DataColumn("TerapeutID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerapeutID)
            Me.columnSisteEpikriseDato = New Global.System.Data.DataColumn("SisteEpikriseDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSisteEpikriseDato)
            Me.columnSykdomspungt = New Global.System.Data.DataColumn("Sykdomspungt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykdomspungt)
            Me.columnTidsbegrensetDato = New Global.System.Data.DataColumn("TidsbegrensetDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTidsbegrensetDato)
            Me.columnDatoFørsteOppgjør = New Global.System.Data.DataColumn("DatoFørsteOppgjør", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatoFørsteOppgjør)
            Me.columnFrikortDato = New Global.System.Data.DataColumn("FrikortDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrikortDato)
            Me.columntilsagnFraTrygdekontor = New Global.System.Data.DataColumn("tilsagnFraTrygdekontor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntilsagnFraTrygdekontor)
            Me.columnViktigeFunn = New Global.System.Data.DataColumn("ViktigeFunn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnViktigeFunn)
            Me.columnOperasjonsdato = New Global.System.Data.DataColumn("Operasjonsdato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperasjonsdato)
            Me.columnSykdomsPKT = New Global.System.Data.DataColumn("SykdomsPKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykdomsPKT)
            Me.columnSykdomsBeskrivelse = New Global.System.Data.DataColumn("SykdomsBeskrivelse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykdomsBeskrivelse)
            Me.columnfrikortBoo = New Global.System.Data.DataColumn("frikortBoo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrikortBoo)
            Me.columnSykemeldtFra = New Global.System.Data.DataColumn("SykemeldtFra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykemeldtFra)
            Me.columnSykemeldtTil = New Global.System.Data.DataColumn("SykemeldtTil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykemeldtTil)
            Me.columnDiagnoseBeskrivelse1 = New Global.System.Data.DataColumn("DiagnoseBeskrivelse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseBeskrivelse1)
            Me.columnDiagnoseBeskrivelse2 = New Global.System.Data.DataColumn("DiagnoseBeskrivelse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseBeskrivelse2)
            Me.columnDiagnoseBeskrivelse3 = New Global.System.Data.DataColumn("DiagnoseBeskrivelse3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseBeskrivelse3)
            Me.columnManuellterapi = New Global.System.Data.DataColumn("Manuellterapi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnManuellterapi)
            Me.columnRelatertBehandler = New Global.System.Data.DataColumn("RelatertBehandler", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelatertBehandler)
            Me.columnHDiagnoseKode1 = New Global.System.Data.DataColumn("HDiagnoseKode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHDiagnoseKode1)
            Me.columnHDiagnoseKode2 = New Global.System.Data.DataColumn("HDiagnoseKode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHDiagnoseKode2)
            Me.columnHDiagnoseKode3 = New Global.System.Data.DataColumn("HDiagnoseKode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHDiagnoseKode3)
            Me.columnHDiagnoseBeskrivelse1 = New Global.System.Data.DataColumn("HDiagnoseBeskrivelse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHDiagnoseBeskrivelse1)
            Me.columnHDiagnoseBeskrivelse2 = New Global.System.Data.DataColumn("HDiagnoseBeskrivelse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHDiagnoseBeskrivelse2)
            Me.columnHDiagnoseBeskrivelse3 = New Global.System.Data.DataColumn("HDiagnoseBeskrivelse3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHDiagnoseBeskrivelse3)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnLegens_diagnose.MaxLength = 255
            Me.columnDiagnoseGruppe1.MaxLength = 1
            Me.columnDiagnoseKode1.MaxLength = 6
            Me.columnDiagnoseGruppe2.MaxLength = 1
            Me.columnDiagnoseKode2.MaxLength = 6
            Me.columnDiagnoseGruppe3.MaxLength = 1
            Me.columnDiagnoseKode3.MaxLength = 6
            Me.columnSykdomspungt.MaxLength = 5
            Me.columnViktigeFunn.MaxLength = 536870910
            Me.columnSykdomsPKT.MaxLength = 2
            Me.columnSykdomsBeskrivelse.MaxLength = 150
            Me.columnDiagnoseBeskrivelse1.MaxLength = 60
            Me.columnDiagnoseBeskrivelse2.MaxLength = 60
            Me.columnDiagnoseBeskrivelse3.MaxLength = 60
            Me.columnRelatertBehandler.MaxLength = 50
            Me.columnHDiagnoseKode1.MaxLength = 6
            Me.columnHDiagnoseKode2.MaxLength = 6
            Me.columnHDiagnoseKode3.MaxLength = 6
            Me.columnHDiagnoseBeskrivelse1.MaxLength = 60
            Me.columnHDiagnoseBeskrivelse2.MaxLength = 60
            Me.columnHDiagnoseBeskrivelse3.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newtbl_BehandlingsSerieRow() As tbl_BehandlingsSerieRow
            Return CType(Me.NewRow,tbl_BehandlingsSerieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_BehandlingsSerieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_BehandlingsSerieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.tbl_BehandlingsSerieRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_BehandlingsSerieRowChanged(Me, New tbl_BehandlingsSerieRowChangeEvent(CType(e.Row,tbl_BehandlingsSerieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_BehandlingsSerieRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_BehandlingsSerieRowChanging(Me, New tbl_BehandlingsSerieRowChangeEvent(CType(e.Row,tbl_BehandlingsSerieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_BehandlingsSerieRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_BehandlingsSerieRowDeleted(Me, New tbl_BehandlingsSerieRowChangeEvent(CType(e.Row,tbl_BehandlingsSerieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_BehandlingsSerieRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_BehandlingsSerieRowDeleting(Me, New tbl_BehandlingsSerieRowChangeEvent(CType(e.Row,tbl_BehandlingsSerieRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removetbl_BehandlingsSerieRow(ByVal row As tbl_BehandlingsSerieRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As EpikriseDS = New EpikriseDS()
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
            attribute2.FixedValue = "tbl_BehandlingsSerieDataTable"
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
    Partial Friend Class tbl_InstillingerDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_InstillingerRow)
        
        Private columnTerapeutID As Global.System.Data.DataColumn
        
        Private columnNøkkel As Global.System.Data.DataColumn
        
        Private columnVerdi As Global.System.Data.DataColumn
        
        Private columnVerdi2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Instillinger"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TerapeutIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerapeutID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property NøkkelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNøkkel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property VerdiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerdi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property Verdi2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnVerdi2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_InstillingerRow
            Get
                Return CType(Me.Rows(index),tbl_InstillingerRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_InstillingerRowChanging As tbl_InstillingerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_InstillingerRowChanged As tbl_InstillingerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_InstillingerRowDeleting As tbl_InstillingerRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_InstillingerRowDeleted As tbl_InstillingerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addtbl_InstillingerRow(ByVal row As tbl_InstillingerRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
