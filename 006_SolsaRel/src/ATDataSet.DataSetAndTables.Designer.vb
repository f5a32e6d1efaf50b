Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("ATDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Friend Class ATDataSet
    Inherits Global.System.Data.DataSet
    
    Private tabletbl_Terapeuter As tbl_TerapeuterDataTable
    
    Private tabletbl_BehandlingsSerie As tbl_BehandlingsSerieDataTable
    
    Private tabletbl_Behandling As tbl_BehandlingDataTable
    
    Private tabletbl_Pasienter As tbl_PasienterDataTable
    
    Private tabletbl_Pasienter_EOS As tbl_Pasienter_EOSDataTable
    
    Private relationtbl_BehandlingsSerietbl_Behandling As Global.System.Data.DataRelation
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_Terapeuter() As tbl_TerapeuterDataTable
        Get
            Return Me.tabletbl_Terapeuter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_BehandlingsSerie() As tbl_BehandlingsSerieDataTable
        Get
            Return Me.tabletbl_BehandlingsSerie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_Behandling() As tbl_BehandlingDataTable
        Get
            Return Me.tabletbl_Behandling
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_Pasienter() As tbl_PasienterDataTable
        Get
            Return Me.tabletbl_Pasienter
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property tbl_Pasienter_EOS() As tbl_Pasienter_EOSDataTable
        Get
            Return Me.tabletbl_Pasienter_EOS
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "ATDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/ATDataSet.xsd"
        Me.EnforceConstraints = true
        Me.tabletbl_Terapeuter = New tbl_TerapeuterDataTable()
        MyBase.Tables.Add(Me.tabletbl_Terapeuter)
        Me.tabletbl_BehandlingsSerie = New tbl_BehandlingsSerieDataTable()
        MyBase.Tables.Add(Me.tabletbl_BehandlingsSerie)
        Me.tabletbl_Behandling = New tbl_BehandlingDataTable()
        MyBase.Tables.Add(Me.tabletbl_Behandling)
        Me.tabletbl_Pasienter = New tbl_PasienterDataTable()
        MyBase.Tables.Add(Me.tabletbl_Pasienter)
        Me.tabletbl_Pasienter_EOS = New tbl_Pasienter_EOSDataTable()
        MyBase.Tables.Add(Me.tabletbl_Pasienter_EOS)
        Me.relationtbl_BehandlingsSerietbl_Behandling = New Global.System.Data.DataRelation("{EE2A647C-59A0-444E-A585-595B9EFDF0A1}", New Global.System.Data.DataColumn() {Me.tabletbl_BehandlingsSerie.IDColumn}, New Global.System.Data.DataColumn() {Me.tabletbl_Behandling.BehandlingsSerieIDColumn}, false)
        Me.Relations.Add(Me.relationtbl_BehandlingsSerietbl_Behandling)
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Class tbl_TerapeuterDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Terapeuter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BankKontoNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBankKontoNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaBankKontoNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaBankKontoNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OppgjørsvalgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOppgjørsvalg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PraksisTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPraksisType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InitialerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInitialer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdresseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Adresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdresse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TelefonNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTelefonNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PersonNummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersonNummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmanavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmanavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaAdresse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaAdresse1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaAdresse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaAdresse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaPostnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaPostnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaTelefonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaTelefon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaEmailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaEmail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TittelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTittel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirmaWWWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirmaWWW
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_TerapeuterRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Terapeuter As tbl_TerapeuterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Terapeuter = CType(Me.Table,tbl_TerapeuterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Terapeuter.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Navn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.NavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Navn' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.NavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BankKontoNr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.BankKontoNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankKontoNr' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.BankKontoNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirmaBankKontoNr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.FirmaBankKontoNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirmaBankKontoNr' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.FirmaBankKontoNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Oppgjørsvalg() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.OppgjørsvalgColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Oppgjørsvalg' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.OppgjørsvalgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PraksisType() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.PraksisTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PraksisType' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.PraksisTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PersonNummer() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.PersonNummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PersonNummer' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.PersonNummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Firmanavn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.FirmanavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firmanavn' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.FirmanavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OrgNr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.OrgNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OrgNr' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.OrgNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hnr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Terapeuter.hnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hnr' in table 'tbl_Terapeuter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Terapeuter.hnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.NavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBankKontoNrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.BankKontoNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmaBankKontoNrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.FirmaBankKontoNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOppgjørsvalgNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.OppgjørsvalgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersonNummerNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.PersonNummerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirmanavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.FirmanavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOrgNrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.OrgNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshnrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Terapeuter.hnrColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_TerapeuterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_TerapeuterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_TerapeuterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_TerapeuterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Class tbl_BehandlingsSerieDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasientRegisterIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasientRegisterID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HenvisningsDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHenvisningsDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YrkesskadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYrkesskade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FribehandlingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFribehandling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseKode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseKode1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseKode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseKode2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseKode3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseKode3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykdomspungtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykdomspungt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DatoFørsteOppgjørColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDatoFørsteOppgjør
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FrikortDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFrikortDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tilsagnFraTrygdekontorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntilsagnFraTrygdekontor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykdomsPKTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykdomsPKT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SykdomsBeskrivelseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSykdomsBeskrivelse
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property frikortBooColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrikortBoo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseBeskrivelse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseBeskrivelse1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseBeskrivelse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseBeskrivelse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiagnoseBeskrivelse3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiagnoseBeskrivelse3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RelatertBehandlerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelatertBehandler
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseKode1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseKode1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseKode2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseKode2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseKode3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseKode3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseBeskrivelse1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseBeskrivelse1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseBeskrivelse2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseBeskrivelse2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HDiagnoseBeskrivelse3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHDiagnoseBeskrivelse3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OperasjonsdatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOperasjonsdato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_BehandlingsSerieRow
            Get
                Return CType(Me.Rows(index),tbl_BehandlingsSerieRow)
            End Get
        End Property
        
        Public Event tbl_BehandlingsSerieRowChanging As tbl_BehandlingsSerieRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerieRowChanged As tbl_BehandlingsSerieRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerieRowDeleting As tbl_BehandlingsSerieRowChangeEventHandler
        
        Public Event tbl_BehandlingsSerieRowDeleted As tbl_BehandlingsSerieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_BehandlingsSerieRow(ByVal row As tbl_BehandlingsSerieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tbl_BehandlingsSerieRow
            Return CType(Me.Rows.Find(New Object() {ID}),tbl_BehandlingsSerieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_BehandlingsSerieDataTable = CType(MyBase.Clone,tbl_BehandlingsSerieDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_BehandlingsSerieDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnPasientRegisterID = MyBase.Columns("PasientRegisterID")
            Me.columnHenvisningsDato = MyBase.Columns("HenvisningsDato")
            Me.columnYrkesskade = MyBase.Columns("Yrkesskade")
            Me.columnFribehandling = MyBase.Columns("Fribehandling")
            Me.columnDiagnoseKode1 = MyBase.Columns("DiagnoseKode1")
            Me.columnDiagnoseKode2 = MyBase.Columns("DiagnoseKode2")
            Me.columnDiagnoseKode3 = MyBase.Columns("DiagnoseKode3")
            Me.columnSykdomspungt = MyBase.Columns("Sykdomspungt")
            Me.columnDatoFørsteOppgjør = MyBase.Columns("DatoFørsteOppgjør")
            Me.columnFrikortDato = MyBase.Columns("FrikortDato")
            Me.columntilsagnFraTrygdekontor = MyBase.Columns("tilsagnFraTrygdekontor")
            Me.columnSykdomsPKT = MyBase.Columns("SykdomsPKT")
            Me.columnSykdomsBeskrivelse = MyBase.Columns("SykdomsBeskrivelse")
            Me.columnfrikortBoo = MyBase.Columns("frikortBoo")
            Me.columnDiagnoseBeskrivelse1 = MyBase.Columns("DiagnoseBeskrivelse1")
            Me.columnDiagnoseBeskrivelse2 = MyBase.Columns("DiagnoseBeskrivelse2")
            Me.columnDiagnoseBeskrivelse3 = MyBase.Columns("DiagnoseBeskrivelse3")
            Me.columnRelatertBehandler = MyBase.Columns("RelatertBehandler")
            Me.columnHDiagnoseKode1 = MyBase.Columns("HDiagnoseKode1")
            Me.columnHDiagnoseKode2 = MyBase.Columns("HDiagnoseKode2")
            Me.columnHDiagnoseKode3 = MyBase.Columns("HDiagnoseKode3")
            Me.columnHDiagnoseBeskrivelse1 = MyBase.Columns("HDiagnoseBeskrivelse1")
            Me.columnHDiagnoseBeskrivelse2 = MyBase.Columns("HDiagnoseBeskrivelse2")
            Me.columnHDiagnoseBeskrivelse3 = MyBase.Columns("HDiagnoseBeskrivelse3")
            Me.columnOperasjonsdato = MyBase.Columns("Operasjonsdato")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnPasientRegisterID = New Global.System.Data.DataColumn("PasientRegisterID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasientRegisterID)
            Me.columnHenvisningsDato = New Global.System.Data.DataColumn("HenvisningsDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHenvisningsDato)
            Me.columnYrkesskade = New Global.System.Data.DataColumn("Yrkesskade", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYrkesskade)
            Me.columnFribehandling = New Global.System.Data.DataColumn("Fribehandling", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFribehandling)
            Me.columnDiagnoseKode1 = New Global.System.Data.DataColumn("DiagnoseKode1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseKode1)
            Me.columnDiagnoseKode2 = New Global.System.Data.DataColumn("DiagnoseKode2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseKode2)
            Me.columnDiagnoseKode3 = New Global.System.Data.DataColumn("DiagnoseKode3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseKode3)
            Me.columnSykdomspungt = New Global.System.Data.DataColumn("Sykdomspungt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykdomspungt)
            Me.columnDatoFørsteOppgjør = New Global.System.Data.DataColumn("DatoFørsteOppgjør", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatoFørsteOppgjør)
            Me.columnFrikortDato = New Global.System.Data.DataColumn("FrikortDato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFrikortDato)
            Me.columntilsagnFraTrygdekontor = New Global.System.Data.DataColumn("tilsagnFraTrygdekontor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntilsagnFraTrygdekontor)
            Me.columnSykdomsPKT = New Global.System.Data.DataColumn("SykdomsPKT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykdomsPKT)
            Me.columnSykdomsBeskrivelse = New Global.System.Data.DataColumn("SykdomsBeskrivelse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSykdomsBeskrivelse)
            Me.columnfrikortBoo = New Global.System.Data.DataColumn("frikortBoo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfrikortBoo)
            Me.columnDiagnoseBeskrivelse1 = New Global.System.Data.DataColumn("DiagnoseBeskrivelse1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseBeskrivelse1)
            Me.columnDiagnoseBeskrivelse2 = New Global.System.Data.DataColumn("DiagnoseBeskrivelse2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseBeskrivelse2)
            Me.columnDiagnoseBeskrivelse3 = New Global.System.Data.DataColumn("DiagnoseBeskrivelse3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDiagnoseBeskrivelse3)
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
            Me.columnOperasjonsdato = New Global.System.Data.DataColumn("Operasjonsdato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOperasjonsdato)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_BehandlingsSerieRow() As tbl_BehandlingsSerieRow
            Return CType(Me.NewRow,tbl_BehandlingsSerieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_BehandlingsSerieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_BehandlingsSerieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_BehandlingsSerieRowChanged(Me, New tbl_BehandlingsSerieRowChangeEvent(CType(e.Row,tbl_BehandlingsSerieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_BehandlingsSerieRowChanging(Me, New tbl_BehandlingsSerieRowChangeEvent(CType(e.Row,tbl_BehandlingsSerieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_BehandlingsSerieRowDeleted(Me, New tbl_BehandlingsSerieRowChangeEvent(CType(e.Row,tbl_BehandlingsSerieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_BehandlingsSerieRowDeleting(Me, New tbl_BehandlingsSerieRowChangeEvent(CType(e.Row,tbl_BehandlingsSerieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_BehandlingsSerieRow(ByVal row As tbl_BehandlingsSerieRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_BehandlingsSerieRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_BehandlingsSerie As tbl_BehandlingsSerieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_BehandlingsSerie = CType(Me.Table,tbl_BehandlingsSerieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_BehandlingsSerie.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HenvisningsDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HenvisningsDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HenvisningsDato' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HenvisningsDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yrkesskade() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.YrkesskadeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yrkesskade' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.YrkesskadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiagnoseKode1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.DiagnoseKode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagnoseKode1' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.DiagnoseKode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiagnoseKode2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.DiagnoseKode2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagnoseKode2' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.DiagnoseKode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiagnoseKode3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.DiagnoseKode3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagnoseKode3' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.DiagnoseKode3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sykdomspungt() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.SykdomspungtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sykdomspungt' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.SykdomspungtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tilsagnFraTrygdekontor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.tilsagnFraTrygdekontorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tilsagnFraTrygdekontor' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.tilsagnFraTrygdekontorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SykdomsPKT() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.SykdomsPKTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SykdomsPKT' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.SykdomsPKTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property frikortBoo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.frikortBooColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'frikortBoo' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.frikortBooColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelatertBehandler() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.RelatertBehandlerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelatertBehandler' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.RelatertBehandlerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HDiagnoseKode1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HDiagnoseKode1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HDiagnoseKode1' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HDiagnoseKode1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HDiagnoseKode2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HDiagnoseKode2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HDiagnoseKode2' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HDiagnoseKode2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Operasjonsdato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.OperasjonsdatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Operasjonsdato' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.OperasjonsdatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHenvisningsDatoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.HenvisningsDatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiagnoseKode1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.DiagnoseKode1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiagnoseKode2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.DiagnoseKode2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiagnoseKode3Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.DiagnoseKode3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSykdomspungtNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.SykdomspungtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstilsagnFraTrygdekontorNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.tilsagnFraTrygdekontorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSykdomsPKTNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.SykdomsPKTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelatertBehandlerNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.RelatertBehandlerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHDiagnoseKode1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.HDiagnoseKode1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHDiagnoseKode2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.HDiagnoseKode2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOperasjonsdatoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_BehandlingsSerie.OperasjonsdatoColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_BehandlingsSerieRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_BehandlingsSerieRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_BehandlingsSerieRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_BehandlingsSerieRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Class tbl_BehandlingDataTable
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Behandling"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehandlingsSerieIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehandlingsSerieID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YrkesskadeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYrkesskade
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FribehandlingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFribehandling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehandlingsDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehandlingsDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehandlingsKlokkeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehandlingsKlokke
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TerapeutIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTerapeutID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KilometerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKilometer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReisetidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReisetid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TilleggColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehandlingsTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehandlingsTid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BTillegg_for_ubekv_arb_tidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBTillegg_for_ubekv_arb_tid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TilleggForUbekvemArbTidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTilleggForUbekvemArbTid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sum_refusjonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSum_refusjon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasientAndelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasientAndel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Har_betaltColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHar_betalt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvregnetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvregnet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AvregnetDatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAvregnetDato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst0Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst0
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FriKortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFriKort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehandlingNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehandlingNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property frikortBooColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfrikortBoo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rekv_antalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrekv_antal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property gruppeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngruppe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property reisetlgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnreisetlg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property kmgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkmg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehandlingsTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehandlingsType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ManuellterapiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnManuellterapi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BehTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBehType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MoteIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMoteID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LaasNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaasNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakstkodeID15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakstkodeID15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReffusjonsTakst15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnReffusjonsTakst15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tillegg15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTillegg15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Takst15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakst15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MerknadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMerknad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GUIDnrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGUIDnr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst11Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst11
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst12Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst12
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst13Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst13
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst14Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst14
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HonTakst15Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHonTakst15
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_BehandlingRow
            Get
                Return CType(Me.Rows(index),tbl_BehandlingRow)
            End Get
        End Property
        
        Public Event tbl_BehandlingRowChanging As tbl_BehandlingRowChangeEventHandler
        
        Public Event tbl_BehandlingRowChanged As tbl_BehandlingRowChangeEventHandler
        
        Public Event tbl_BehandlingRowDeleting As tbl_BehandlingRowChangeEventHandler
        
        Public Event tbl_BehandlingRowDeleted As tbl_BehandlingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_BehandlingRow(ByVal row As tbl_BehandlingRow)
            Me.Rows.Add(row)
        End Sub
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property __TilleggColumn() As Global.System.Data.DataColumn
            Get
                Return Me._column_Tillegg
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Class tbl_BehandlingRow
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Behandling = CType(Me.Table,tbl_BehandlingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Behandling.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Behandling.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Yrkesskade() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.YrkesskadeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Yrkesskade' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.YrkesskadeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BehandlingsDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.BehandlingsDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BehandlingsDato' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.BehandlingsDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BehandlingsKlokke() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.BehandlingsKlokkeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BehandlingsKlokke' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.BehandlingsKlokkeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kilometer() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.KilometerColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kilometer' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.KilometerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reisetid() As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReisetidColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reisetid' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReisetidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TakstkodeID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TakstkodeID1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID1' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TakstkodeID2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID2' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TakstkodeID3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID3' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TakstkodeID4() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID4' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TakstkodeID15() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID15' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReffusjonsTakst14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst14' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReffusjonsTakst15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst15' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tillegg14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg14' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tillegg15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg15' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Merknad() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.MerknadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Merknad' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.MerknadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUIDnr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.GUIDnrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUIDnr' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.GUIDnrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst1' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst2' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst3' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst4' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst5' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst6' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst7' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst8' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst9' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst10' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst11' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst12' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst13' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst14' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HonTakst15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.HonTakst15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HonTakst15' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.HonTakst15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReisetidNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.ReisetidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTilleggNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.TilleggColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg1Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg2Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg3Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg4Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg5Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg6Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg7Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg8Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg9Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg10Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg11Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg11Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg12Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg12Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg13Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBTillegg_for_ubekv_arb_tidNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.BTillegg_for_ubekv_arb_tidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFriKortNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.FriKortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBehandlingNrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.BehandlingNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg14Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg14Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTillegg15Null() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.Tillegg15Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMerknadNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.MerknadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUIDnrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Behandling.GUIDnrColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_BehandlingRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_BehandlingRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_BehandlingRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_BehandlingRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tbl_PasienterDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_PasienterRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnFødselsdato As Global.System.Data.DataColumn
        
        Private columnPasFornavn As Global.System.Data.DataColumn
        
        Private columnPasEtternavn As Global.System.Data.DataColumn
        
        Private columnKjønn As Global.System.Data.DataColumn
        
        Private columnLandsKode As Global.System.Data.DataColumn
        
        Private columnArbeidsTakerINorge As Global.System.Data.DataColumn
        
        Private columnIdentifikatorType As Global.System.Data.DataColumn
        
        Private columnIdentifikator As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Pasienter"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FødselsdatoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFødselsdato
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasFornavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasFornavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasEtternavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasEtternavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KjønnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKjønn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LandsKodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLandsKode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArbeidsTakerINorgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArbeidsTakerINorge
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentifikatorTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentifikatorType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdentifikatorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdentifikator
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_PasienterRow
            Get
                Return CType(Me.Rows(index),tbl_PasienterRow)
            End Get
        End Property
        
        Public Event tbl_PasienterRowChanging As tbl_PasienterRowChangeEventHandler
        
        Public Event tbl_PasienterRowChanged As tbl_PasienterRowChangeEventHandler
        
        Public Event tbl_PasienterRowDeleting As tbl_PasienterRowChangeEventHandler
        
        Public Event tbl_PasienterRowDeleted As tbl_PasienterRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_PasienterRow(ByVal row As tbl_PasienterRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As tbl_PasienterRow
            Return CType(Me.Rows.Find(New Object() {ID}),tbl_PasienterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_PasienterDataTable = CType(MyBase.Clone,tbl_PasienterDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_PasienterDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnFødselsdato = MyBase.Columns("Fødselsdato")
            Me.columnPasFornavn = MyBase.Columns("PasFornavn")
            Me.columnPasEtternavn = MyBase.Columns("PasEtternavn")
            Me.columnKjønn = MyBase.Columns("Kjønn")
            Me.columnLandsKode = MyBase.Columns("LandsKode")
            Me.columnArbeidsTakerINorge = MyBase.Columns("ArbeidsTakerINorge")
            Me.columnIdentifikatorType = MyBase.Columns("IdentifikatorType")
            Me.columnIdentifikator = MyBase.Columns("Identifikator")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnFødselsdato = New Global.System.Data.DataColumn("Fødselsdato", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFødselsdato)
            Me.columnPasFornavn = New Global.System.Data.DataColumn("PasFornavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasFornavn)
            Me.columnPasEtternavn = New Global.System.Data.DataColumn("PasEtternavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasEtternavn)
            Me.columnKjønn = New Global.System.Data.DataColumn("Kjønn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKjønn)
            Me.columnLandsKode = New Global.System.Data.DataColumn("LandsKode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLandsKode)
            Me.columnArbeidsTakerINorge = New Global.System.Data.DataColumn("ArbeidsTakerINorge", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArbeidsTakerINorge)
            Me.columnIdentifikatorType = New Global.System.Data.DataColumn("IdentifikatorType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentifikatorType)
            Me.columnIdentifikator = New Global.System.Data.DataColumn("Identifikator", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdentifikator)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_PasienterRow() As tbl_PasienterRow
            Return CType(Me.NewRow,tbl_PasienterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_PasienterRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_PasienterRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_PasienterRowChanged(Me, New tbl_PasienterRowChangeEvent(CType(e.Row,tbl_PasienterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_PasienterRowChanging(Me, New tbl_PasienterRowChangeEvent(CType(e.Row,tbl_PasienterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_PasienterRowDeleted(Me, New tbl_PasienterRowChangeEvent(CType(e.Row,tbl_PasienterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_PasienterRowDeleting(Me, New tbl_PasienterRowChangeEvent(CType(e.Row,tbl_PasienterRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_PasienterRow(ByVal row As tbl_PasienterRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_PasienterRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Pasienter As tbl_PasienterDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Pasienter = CType(Me.Table,tbl_PasienterDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_Pasienter.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_Pasienter.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fødselsdato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.FødselsdatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fødselsdato' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.FødselsdatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PasFornavn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.PasFornavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasFornavn' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.PasFornavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PasEtternavn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.PasEtternavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasEtternavn' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.PasEtternavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Kjønn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.KjønnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kjønn' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.KjønnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LandsKode() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.LandsKodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LandsKode' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.LandsKodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArbeidsTakerINorge() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.ArbeidsTakerINorgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArbeidsTakerINorge' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.ArbeidsTakerINorgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IdentifikatorType() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.IdentifikatorTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IdentifikatorType' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.IdentifikatorTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Identifikator() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter.IdentifikatorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Identifikator' in table 'tbl_Pasienter' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter.IdentifikatorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFødselsdatoNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.FødselsdatoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasFornavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.PasFornavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPasEtternavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.PasEtternavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKjønnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.KjønnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLandsKodeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.LandsKodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArbeidsTakerINorgeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.ArbeidsTakerINorgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentifikatorTypeNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.IdentifikatorTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentifikatorNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter.IdentifikatorColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_PasienterRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_PasienterRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_PasienterRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_PasienterRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable()>  _
    Partial Public Class tbl_Pasienter_EOSDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_Pasienter_EOSRow)
        
        Private columnPasientID As Global.System.Data.DataColumn
        
        Private columnEEACardID As Global.System.Data.DataColumn
        
        Private columnEEATrygdekontorNavn As Global.System.Data.DataColumn
        
        Private columnEEATrygdekontorNr As Global.System.Data.DataColumn
        
        Private columnEEAId As Global.System.Data.DataColumn
        
        Private columnEEAgyldighetFra As Global.System.Data.DataColumn
        
        Private columnEEAgyldighetTil As Global.System.Data.DataColumn
        
        Private columnEOSDok As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "tbl_Pasienter_EOS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PasientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPasientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEACardIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEACardID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEATrygdekontorNavnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEATrygdekontorNavn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEATrygdekontorNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEATrygdekontorNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEAIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEAId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEAgyldighetFraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEAgyldighetFra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EEAgyldighetTilColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEEAgyldighetTil
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EOSDokColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEOSDok
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_Pasienter_EOSRow
            Get
                Return CType(Me.Rows(index),tbl_Pasienter_EOSRow)
            End Get
        End Property
        
        Public Event tbl_Pasienter_EOSRowChanging As tbl_Pasienter_EOSRowChangeEventHandler
        
        Public Event tbl_Pasienter_EOSRowChanged As tbl_Pasienter_EOSRowChangeEventHandler
        
        Public Event tbl_Pasienter_EOSRowDeleting As tbl_Pasienter_EOSRowChangeEventHandler
        
        Public Event tbl_Pasienter_EOSRowDeleted As tbl_Pasienter_EOSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addtbl_Pasienter_EOSRow(ByVal row As tbl_Pasienter_EOSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As tbl_Pasienter_EOSDataTable = CType(MyBase.Clone,tbl_Pasienter_EOSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New tbl_Pasienter_EOSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPasientID = MyBase.Columns("PasientID")
            Me.columnEEACardID = MyBase.Columns("EEACardID")
            Me.columnEEATrygdekontorNavn = MyBase.Columns("EEATrygdekontorNavn")
            Me.columnEEATrygdekontorNr = MyBase.Columns("EEATrygdekontorNr")
            Me.columnEEAId = MyBase.Columns("EEAId")
            Me.columnEEAgyldighetFra = MyBase.Columns("EEAgyldighetFra")
            Me.columnEEAgyldighetTil = MyBase.Columns("EEAgyldighetTil")
            Me.columnEOSDok = MyBase.Columns("EOSDok")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPasientID = New Global.System.Data.DataColumn("PasientID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPasientID)
            Me.columnEEACardID = New Global.System.Data.DataColumn("EEACardID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEEACardID)
            Me.columnEEATrygdekontorNavn = New Global.System.Data.DataColumn("EEATrygdekontorNavn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEEATrygdekontorNavn)
            Me.columnEEATrygdekontorNr = New Global.System.Data.DataColumn("EEATrygdekontorNr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEEATrygdekontorNr)
            Me.columnEEAId = New Global.System.Data.DataColumn("EEAId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEEAId)
            Me.columnEEAgyldighetFra = New Global.System.Data.DataColumn("EEAgyldighetFra", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEEAgyldighetFra)
            Me.columnEEAgyldighetTil = New Global.System.Data.DataColumn("EEAgyldighetTil", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEEAgyldighetTil)
            Me.columnEOSDok = New Global.System.Data.DataColumn("EOSDok", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEOSDok)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newtbl_Pasienter_EOSRow() As tbl_Pasienter_EOSRow
            Return CType(Me.NewRow,tbl_Pasienter_EOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New tbl_Pasienter_EOSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(tbl_Pasienter_EOSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent tbl_Pasienter_EOSRowChanged(Me, New tbl_Pasienter_EOSRowChangeEvent(CType(e.Row,tbl_Pasienter_EOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent tbl_Pasienter_EOSRowChanging(Me, New tbl_Pasienter_EOSRowChangeEvent(CType(e.Row,tbl_Pasienter_EOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent tbl_Pasienter_EOSRowDeleted(Me, New tbl_Pasienter_EOSRowChangeEvent(CType(e.Row,tbl_Pasienter_EOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent tbl_Pasienter_EOSRowDeleting(Me, New tbl_Pasienter_EOSRowChangeEvent(CType(e.Row,tbl_Pasienter_EOSRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removetbl_Pasienter_EOSRow(ByVal row As tbl_Pasienter_EOSRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_Pasienter_EOSRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Pasienter_EOS As tbl_Pasienter_EOSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_Pasienter_EOS = CType(Me.Table,tbl_Pasienter_EOSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEACardID() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter_EOS.EEACardIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EEACardID' in table 'tbl_Pasienter_EOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter_EOS.EEACardIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEATrygdekontorNavn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter_EOS.EEATrygdekontorNavnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EEATrygdekontorNavn' in table 'tbl_Pasienter_EOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter_EOS.EEATrygdekontorNavnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEATrygdekontorNr() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter_EOS.EEATrygdekontorNrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EEATrygdekontorNr' in table 'tbl_Pasienter_EOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter_EOS.EEATrygdekontorNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEAId() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter_EOS.EEAIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EEAId' in table 'tbl_Pasienter_EOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter_EOS.EEAIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEAgyldighetFra() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter_EOS.EEAgyldighetFraColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EEAgyldighetFra' in table 'tbl_Pasienter_EOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter_EOS.EEAgyldighetFraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EEAgyldighetTil() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter_EOS.EEAgyldighetTilColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EEAgyldighetTil' in table 'tbl_Pasienter_EOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter_EOS.EEAgyldighetTilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EOSDok() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Pasienter_EOS.EOSDokColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EOSDok' in table 'tbl_Pasienter_EOS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Pasienter_EOS.EOSDokColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEACardIDNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter_EOS.EEACardIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEATrygdekontorNavnNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter_EOS.EEATrygdekontorNavnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEATrygdekontorNrNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter_EOS.EEATrygdekontorNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEAIdNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter_EOS.EEAIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEAgyldighetFraNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter_EOS.EEAgyldighetFraColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEEAgyldighetTilNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter_EOS.EEAgyldighetTilColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEOSDokNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter_EOS.EOSDokColumn)
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Public Class tbl_Pasienter_EOSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As tbl_Pasienter_EOSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As tbl_Pasienter_EOSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As tbl_Pasienter_EOSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Public Delegate Sub tbl_TerapeuterRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_TerapeuterRowChangeEvent)
    
    Public Delegate Sub tbl_BehandlingsSerieRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_BehandlingsSerieRowChangeEvent)
    
    Public Delegate Sub tbl_BehandlingRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_BehandlingRowChangeEvent)
    
    Public Delegate Sub tbl_PasienterRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_PasienterRowChangeEvent)
    
    Public Delegate Sub tbl_Pasienter_EOSRowChangeEventHandler(ByVal sender As Object, ByVal e As tbl_Pasienter_EOSRowChangeEvent)
End Class
