Option Strict Off
Option Explicit On

Partial Class ATDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_TerapeuterDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_TerapeuterRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnNavn As Global.System.Data.DataColumn
        
        Private columnBankKontoNr As Global.System.Data.DataColumn
        
        Private columnFirmaBankKontoNr As Global.System.Data.DataColumn
        
        Private columnOppgjørsvalg As Global.System.Data.DataColumn
        
        Private columnPraksisType As Global.System.Data.DataColumn
        
        Private columnInitialer As Global.System.Data.DataColumn
        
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
        
        Private columnTittel As Global.System.Data.DataColumn
        
        Private columnFirmaFax As Global.System.Data.DataColumn
        
        Private columnFirmaWWW As Global.System.Data.DataColumn
        
        Private columnOrgNr As Global.System.Data.DataColumn
        
        Private columnSkattekommune As Global.System.Data.DataColumn
        
        Private columnFirmeSkattekommune As Global.System.Data.DataColumn
        
        Private columnhnr As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property OrgNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOrgNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property SkattekommuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSkattekommune
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property FirmeSkattekommuneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmeSkattekommune
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public ReadOnly Property hnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhnr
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_TerapeuterRow
            Get
                Return CType(Me.Rows(index),tbl_TerapeuterRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_TerapeuterRowChanging As tbl_TerapeuterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_TerapeuterRowChanged As tbl_TerapeuterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_TerapeuterRowDeleting As tbl_TerapeuterRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Event tbl_TerapeuterRowDeleted As tbl_TerapeuterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Sub Addtbl_TerapeuterRow(ByVal row As tbl_TerapeuterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overloads Function Addtbl_TerapeuterRow( _
                    ByVal Navn As String,  _
                    ByVal BankKontoNr As String,  _
                    ByVal FirmaBankKontoNr As String,  _
                    ByVal Oppgjørsvalg As Boolean,  _
                    ByVal PraksisType As Short,  _
                    ByVal Initialer As String,  _
                    ByVal Adresse As String,  _
                    ByVal Adresse2 As String,  _
                    ByVal Postnr As String,  _
                    ByVal TelefonNummer As String,  _
                    ByVal PersonNummer As String,  _
                    ByVal Firmanavn As String,  _
                    ByVal FirmaAdresse1 As String,  _
                    ByVal FirmaAdresse2 As String,  _
                    ByVal FirmaPostnr As String,  _
                    ByVal FirmaTelefon As String,  _
                    ByVal FirmaEmail As String,  _
                    ByVal Tittel As String,  _
                    ByVal FirmaFax As String,  _
                    ByVal FirmaWWW As String,  _
                    ByVal OrgNr As String,  _
                    ByVal Skattekommune As String,  _
                    ByVal FirmeSkattekommune As String,  _
                    ByVal hnr As String) As tbl_TerapeuterRow
            Dim rowtbl_TerapeuterRow As tbl_TerapeuterRow = CType(Me.NewRow,tbl_TerapeuterRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Navn, BankKontoNr, FirmaBankKontoNr, Oppgjørsvalg, PraksisType, Initialer, Adresse, Adresse2, Postnr, TelefonNummer, PersonNummer, Firmanavn, FirmaAdresse1, FirmaAdresse2, FirmaPostnr, FirmaTelefon, FirmaEmail, Tittel, FirmaFax, FirmaWWW, OrgNr, Skattekommune, FirmeSkattekommune, hnr}
            rowtbl_TerapeuterRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_TerapeuterRow)
            Return rowtbl_TerapeuterRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function FindByID(ByVal ID As Integer) As tbl_TerapeuterRow
            Return CType(Me.Rows.Find(New Object() {ID}),tbl_TerapeuterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_TerapeuterDataTable = CType(MyBase.Clone,tbl_TerapeuterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_TerapeuterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnNavn = MyBase.Columns("Navn")
            Me.columnBankKontoNr = MyBase.Columns("BankKontoNr")
            Me.columnFirmaBankKontoNr = MyBase.Columns("FirmaBankKontoNr")
            Me.columnOppgjørsvalg = MyBase.Columns("Oppgjørsvalg")
            Me.columnPraksisType = MyBase.Columns("PraksisType")
            Me.columnInitialer = MyBase.Columns("Initialer")
            Me.columnAdresse = MyBase.Columns("Adresse")
            Me.columnAdresse2 = MyBase.Columns("Adresse2")
            Me.columnPostnr = MyBase.Columns("Postnr")
            Me.columnTelefonNummer = MyBase.Columns("TelefonNummer")
            Me.columnPersonNummer = MyBase.Columns("PersonNummer")
            Me.columnFirmanavn = MyBase.Columns("Firmanavn")
            Me.columnFirmaAdresse1 = MyBase.Columns("FirmaAdresse1")
            Me.columnFirmaAdresse2 = MyBase.Columns("FirmaAdresse2")
            Me.columnFirmaPostnr = MyBase.Columns("FirmaPostnr")
            Me.columnFirmaTelefon = MyBase.Columns("FirmaTelefon")
            Me.columnFirmaEmail = MyBase.Columns("FirmaEmail")
            Me.columnTittel = MyBase.Columns("Tittel")
            Me.columnFirmaFax = MyBase.Columns("FirmaFax")
            Me.columnFirmaWWW = MyBase.Columns("FirmaWWW")
            Me.columnOrgNr = MyBase.Columns("OrgNr")
            Me.columnSkattekommune = MyBase.Columns("Skattekommune")
            Me.columnFirmeSkattekommune = MyBase.Columns("FirmeSkattekommune")
            Me.columnhnr = MyBase.Columns("hnr")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnNavn = New Global.System.Data.DataColumn("Navn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNavn)
            Me.columnBankKontoNr = New Global.System.Data.DataColumn("BankKontoNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankKontoNr)
            Me.columnFirmaBankKontoNr = New Global.System.Data.DataColumn("FirmaBankKontoNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaBankKontoNr)
            Me.columnOppgjørsvalg = New Global.System.Data.DataColumn("Oppgjørsvalg", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOppgjørsvalg)
            Me.columnPraksisType = New Global.System.Data.DataColumn("PraksisType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPraksisType)
            Me.columnInitialer = New Global.System.Data.DataColumn("Initialer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInitialer)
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
            Me.columnTittel = New Global.System.Data.DataColumn("Tittel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTittel)
            Me.columnFirmaFax = New Global.System.Data.DataColumn("FirmaFax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaFax)
            Me.columnFirmaWWW = New Global.System.Data.DataColumn("FirmaWWW", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmaWWW)
            Me.columnOrgNr = New Global.System.Data.DataColumn("OrgNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrgNr)
            Me.columnSkattekommune = New Global.System.Data.DataColumn("Skattekommune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkattekommune)
            Me.columnFirmeSkattekommune = New Global.System.Data.DataColumn("FirmeSkattekommune", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirmeSkattekommune)
            Me.columnhnr = New Global.System.Data.DataColumn("hnr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhnr)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnNavn.MaxLength = 25
            Me.columnBankKontoNr.MaxLength = 13
            Me.columnFirmaBankKontoNr.MaxLength = 13
            Me.columnInitialer.MaxLength = 4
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
            Me.columnTittel.MaxLength = 50
            Me.columnFirmaFax.MaxLength = 50
            Me.columnFirmaWWW.MaxLength = 255
            Me.columnOrgNr.MaxLength = 15
            Me.columnSkattekommune.MaxLength = 40
            Me.columnFirmeSkattekommune.MaxLength = 40
            Me.columnhnr.MaxLength = 50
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
            If (Not (Me.tbl_TerapeuterRowChangedEvent) Is Nothing) Then
                RaiseEvent tbl_TerapeuterRowChanged(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.tbl_TerapeuterRowChangingEvent) Is Nothing) Then
                RaiseEvent tbl_TerapeuterRowChanging(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.tbl_TerapeuterRowDeletedEvent) Is Nothing) Then
                RaiseEvent tbl_TerapeuterRowDeleted(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.tbl_TerapeuterRowDeletingEvent) Is Nothing) Then
                RaiseEvent tbl_TerapeuterRowDeleting(Me, New tbl_TerapeuterRowChangeEvent(CType(e.Row,tbl_TerapeuterRow), e.Action))
            End If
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
            Dim ds As ATDataSet = New ATDataSet()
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
    Partial Public Class tbl_BehandlingsSerieDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_BehandlingsSerieRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnPasientRegisterID As Global.System.Data.DataColumn
        
        Private columnHenvisningsDato As Global.System.Data.DataColumn
        
        Private columnYrkesskade As Global.System.Data.DataColumn
        
        Private columnFribehandling As Global.System.Data.DataColumn
        
        Private columnDiagnoseKode1 As Global.System.Data.DataColumn
        
        Private columnDiagnoseKode2 As Global.System.Data.DataColumn
        
        Private columnDiagnoseKode3 As Global.System.Data.DataColumn
        
        Private columnSykdomspungt As Global.System.Data.DataColumn
        
        Private columnDatoFørsteOppgjør As Global.System.Data.DataColumn
        
        Private columnFrikortDato As Global.System.Data.DataColumn
        
        Private columntilsagnFraTrygdekontor As Global.System.Data.DataColumn
        
        Private columnSykdomsPKT As Global.System.Data.DataColumn
        
        Private columnSykdomsBeskrivelse As Global.System.Data.DataColumn
        
        Private columnfrikortBoo As Global.System.Data.DataColumn
        
        Private columnDiagnoseBeskrivelse1 As Global.System.Data.DataColumn
        
        Private columnDiagnoseBeskrivelse2 As Global.System.Data.DataColumn
        
        Private columnDiagnoseBeskrivelse3 As Global.System.Data.DataColumn
        
        Private columnRelatertBehandler As Global.System.Data.DataColumn
        
        Private columnHDiagnoseKode1 As Global.System.Data.DataColumn
        
        Private columnHDiagnoseKode2 As Global.System.Data.DataColumn
        
        Private columnHDiagnoseKode3 As Global.System.Data.DataColumn
        
        Private columnHDiagnoseBeskrivelse1 As Global.System.Data.DataColumn
        
        Private columnHDiagnoseBeskrivelse2 As Global.System.Data.DataColumn
        
        Private columnHDiagnoseBeskrivelse3 As Global.System.Data.DataColumn
        
        Private columnOperasjonsdato As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_BehandlingsSerie"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
    End Class
    
End Class
