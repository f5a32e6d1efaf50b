Option Strict Off
Option Explicit On

Partial Class EpikriseDS
    Inherits Global.System.Data.DataSet
    
    Partial Friend Class tbl_TerapeuterDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_TerapeuterRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnInitialer As Global.System.Data.DataColumn
        
        Private columnNavn As Global.System.Data.DataColumn
        
        Private columnAdresse As Global.System.Data.DataColumn
        
        Private columnAdresse2 As Global.System.Data.DataColumn
        
        Private columnPostnr As Global.System.Data.DataColumn
        
        Private columnTelefonNummer As Global.System.Data.DataColumn
        
        Private columnPersonNummer As Global.System.Data.DataColumn
        
        Private columnFirmanavn As Global.System.Data.DataColumn
        
        Private columnFirmaAdresse1 As Global.System.Data.DataColumn
        
        Private columnFirmaAdresse2 As Global.System.Data.DataColumn
        
        Private columnFirmaPostnr As Global.System.Data.DataColumn
        
        Private columnFirmaTelefon As Global.System.Data.DataColumn
        
        Private columnFirmaEmail As Global.System.Data.DataColumn
        
        Private columnBruker As Global.System.Data.DataColumn
        
        Private columnTittel As Global.System.Data.DataColumn
        
        Private columnFirmaFax As Global.System.Data.DataColumn
        
        Private columnFirmaWWW As Global.System.Data.DataColumn
        
        Private columnOrgNr As Global.System.Data.DataColumn
        
        Private columnBankKontoNr As Global.System.Data.DataColumn
        
        Private columnSkattekommune As Global.System.Data.DataColumn
        
        Private columnFirmeSkattekommune As Global.System.Data.DataColumn
        
        Private columnFirmaBankKontoNr As Global.System.Data.DataColumn
        
        Private columnTrKontID As Global.System.Data.DataColumn
        
        Private columnFirmaTrKontID As Global.System.Data.DataColumn
        
        Private columnNAVID As Global.System.Data.DataColumn
        
        Private columnFirmaNAVID As Global.System.Data.DataColumn
        
        Private columnPraksisType As Global.System.Data.DataColumn
        
        Private columnBehandlerBegrep As Global.System.Data.DataColumn
        
        Private columnhnr As Global.System.Data.DataColumn
        
        Private columnOppgjørsvalg As Global.System.Data.DataColumn
        
        Private columnNyNAVID As Global.System.Data.DataColumn
        
        Private columnNyFirmaNAVID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnInitialer = New Global.System.Data.DataColumn("Initialer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialer)
            Me.columnNavn = New Global.System.Data.DataColumn("Navn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavn)
            Me.columnAdresse = New Global.System.Data.DataColumn("Adresse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse)
            Me.columnAdresse2 = New Global.System.Data.DataColumn("Adresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdresse2)
            Me.columnPostnr = New Global.System.Data.DataColumn("Postnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostnr)
            Me.columnTelefonNummer = New Global.System.Data.DataColumn("TelefonNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefonNummer)
            Me.columnPersonNummer = New Global.System.Data.DataColumn("PersonNummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersonNummer)
            Me.columnFirmanavn = New Global.System.Data.DataColumn("Firmanavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmanavn)
            Me.columnFirmaAdresse1 = New Global.System.Data.DataColumn("FirmaAdresse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaAdresse1)
            Me.columnFirmaAdresse2 = New Global.System.Data.DataColumn("FirmaAdresse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaAdresse2)
            Me.columnFirmaPostnr = New Global.System.Data.DataColumn("FirmaPostnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaPostnr)
            Me.columnFirmaTelefon = New Global.System.Data.DataColumn("FirmaTelefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaTelefon)
            Me.columnFirmaEmail = New Global.System.Data.DataColumn("FirmaEmail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaEmail)
            Me.columnBruker = New Global.System.Data.DataColumn("Bruker", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBruker)
            Me.columnTittel = New Global.System.Data.DataColumn("Tittel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTittel)
            Me.columnFirmaFax = New Global.System.Data.DataColumn("FirmaFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaFax)
            Me.columnFirmaWWW = New Global.System.Data.DataColumn("FirmaWWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaWWW)
            Me.columnOrgNr = New Global.System.Data.DataColumn("OrgNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgNr)
            Me.columnBankKontoNr = New Global.System.Data.DataColumn("BankKontoNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankKontoNr)
            Me.columnSkattekommune = New Global.System.Data.DataColumn("Skattekommune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkattekommune)
            Me.columnFirmeSkattekommune = New Global.System.Data.DataColumn("FirmeSkattekommune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmeSkattekommune)
            Me.columnFirmaBankKontoNr = New Global.System.Data.DataColumn("FirmaBankKontoNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaBankKontoNr)
            Me.columnTrKontID = New Global.System.Data.DataColumn("TrKontID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrKontID)
            Me.columnFirmaTrKontID = New Global.System.Data.DataColumn("FirmaTrKontID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaTrKontID)
            Me.columnNAVID = New Global.System.Data.DataColumn("NAVID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAVID)
            Me.columnFirmaNAVID = New Global.System.Data.DataColumn("FirmaNAVID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaNAVID)
            Me.columnPraksisType = New Global.System.Data.DataColumn("PraksisType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPraksisType)
            Me.columnBehandlerBegrep = New Global.System.Data.DataColumn("BehandlerBegrep", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBehandlerBegrep)
            Me.columnhnr = New Global.System.Data.DataColumn("hnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhnr)
            Me.columnOppgjørsvalg = New Global.System.Data.DataColumn("Oppgjørsvalg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOppgjørsvalg)
            Me.columnNyNAVID = New Global.System.Data.DataColumn("NyNAVID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNyNAVID)
            Me.columnNyFirmaNAVID = New Global.System.Data.DataColumn("NyFirmaNAVID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNyFirmaNAVID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnInitialer.MaxLength = 4
            Me.columnNavn.MaxLength = 25
            Me.columnAdresse.MaxLength = 40
            Me.columnAdresse2.MaxLength = 40
            Me.columnPostnr.MaxLength = 4
            Me.columnTelefonNummer.MaxLength = 30
            Me.columnPersonNummer.MaxLength = 11
            Me.columnFirmanavn.MaxLength = 60
            Me.columnFirmaAdresse1.MaxLength = 50
            Me.columnFirmaAdresse2.MaxLength = 50
            Me.columnFirmaPostnr.MaxLength = 4
            Me.columnFirmaTelefon.MaxLength = 50
            Me.columnFirmaEmail.MaxLength = 70
            Me.columnBruker.MaxLength = 50
            Me.columnTittel.MaxLength = 50
            Me.columnFirmaFax.MaxLength = 50
            Me.columnFirmaWWW.MaxLength = 255
            Me.columnOrgNr.MaxLength = 15
            Me.columnBankKontoNr.MaxLength = 13
            Me.columnSkattekommune.MaxLength = 40
            Me.columnFirmeSkattekommune.MaxLength = 40
            Me.columnFirmaBankKontoNr.MaxLength = 13
            Me.columnBehandlerBegrep.MaxLength = 50
            Me.columnhnr.MaxLength = 50
            Me.columnNyNAVID.MaxLength = 50
            Me.columnNyFirmaNAVID.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function Newtbl_TerapeuterRow() As tbl_TerapeuterRow
            Return CType(Me.NewRow,tbl_TerapeuterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_TerapeuterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_TerapeuterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_TerapeuterRowChanged(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_TerapeuterRowChanging(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_TerapeuterRowDeleted(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_TerapeuterRowDeleting(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub Removetbl_TerapeuterRow(ByVal row As tbl_TerapeuterRow)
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
            attribute2.FixedValue = "tbl_TerapeuterDataTable"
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
    Partial Friend Class tbl_HurtigrapportDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_HurtigrapportRow)
        
        Private columnSerieID As Global.System.Data.DataColumn
        
        Private columnPasientID As Global.System.Data.DataColumn
        
        Private columnTerapeutID As Global.System.Data.DataColumn
        
        Private columnFritekst As Global.System.Data.DataColumn
        
        Private columnMåloppfylling As Global.System.Data.DataColumn
        
        Private columnSistAjourført As Global.System.Data.DataColumn
        
        Private columnMsgId As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnMsgDescr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Hurtigrapport"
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
        Public ReadOnly Property SerieIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerieID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property PasientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property TerapeutIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerapeutID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FritekstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFritekst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MåloppfyllingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMåloppfylling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SistAjourførtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSistAjourført
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MsgIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsgId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property MsgDescrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMsgDescr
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_HurtigrapportRow
            Get
                Return CType(Me.Rows(index),tbl_HurtigrapportRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_HurtigrapportRowChanging As tbl_HurtigrapportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_HurtigrapportRowChanged As tbl_HurtigrapportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_HurtigrapportRowDeleting As tbl_HurtigrapportRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_HurtigrapportRowDeleted As tbl_HurtigrapportRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addtbl_HurtigrapportRow(ByVal row As tbl_HurtigrapportRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Addtbl_HurtigrapportRow(ByVal parenttbl_BehandlingsSerieRowBytbl_behandlingsSerie_tbl_Hurtigrapport As tbl_BehandlingsSerieRow, ByVal PasientID As Integer, ByVal TerapeutID As Integer, ByVal Fritekst As String, ByVal Måloppfylling As String, ByVal SistAjourført As Date, ByVal MsgId As String, ByVal Status As String, ByVal MsgDescr As String) As tbl_HurtigrapportRow
            Dim rowtbl_HurtigrapportRow As tbl_HurtigrapportRow = CType(Me.NewRow,tbl_HurtigrapportRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PasientID, TerapeutID, Fritekst, Måloppfylling, SistAjourført, MsgId, Status, MsgDescr}
            If (Not (parenttbl_BehandlingsSerieRowBytbl_behandlingsSerie_tbl_Hurtigrapport) Is Nothing) Then
                columnValuesArray(0) = parenttbl_BehandlingsSerieRowBytbl_behandlingsSerie_tbl_Hurtigrapport(0)
            End If
            rowtbl_HurtigrapportRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_HurtigrapportRow)
            Return rowtbl_HurtigrapportRow
        End Function
        
    End Class
    
End Class
