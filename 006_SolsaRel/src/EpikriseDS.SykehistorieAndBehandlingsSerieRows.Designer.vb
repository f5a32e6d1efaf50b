Partial Friend Class EpikriseDS
    Inherits Global.System.Data.DataSet
    
    Partial Friend Class tbl_Pasienter_SykehistorieJournalRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Pasienter_SykehistorieJournal As tbl_Pasienter_SykehistorieJournalDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetDatoNull()
            Me(Me.tabletbl_Pasienter_SykehistorieJournal.DatoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Function IsNotaterNull() As Boolean
            Return Me.IsNull(Me.tabletbl_Pasienter_SykehistorieJournal.NotaterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Sub SetNotaterNull()
            Me(Me.tabletbl_Pasienter_SykehistorieJournal.NotaterColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Friend Class tbl_BehandlingsSerieRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_BehandlingsSerie As tbl_BehandlingsSerieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabletbl_BehandlingsSerie = CType(Me.Table,tbl_BehandlingsSerieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tabletbl_BehandlingsSerie.IDColumn),Integer)
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PasientRegisterID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.PasientRegisterIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasientRegisterID' in table 'tbl_BehandlingsSerie' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.PasientRegisterIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HenvistInstitusjonID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HenvistInstitusjonIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HenvistInstitusjonID' in table 'tbl_BehandlingsSerie' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HenvistInstitusjonIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HenvisningsDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HenvisningsDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HenvisningsDato' in table 'tbl_BehandlingsSerie' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HenvisningsDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HenvistFraID1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HenvistFraID1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HenvistFraID1' in table 'tbl_BehandlingsSerie' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HenvistFraID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HenvistFraID2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HenvistFraID2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HenvistFraID2' in table 'tbl_BehandlingsSerie' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HenvistFraID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Fribehandling() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.FribehandlingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fribehandling' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.FribehandlingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property StartDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.StartDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDato' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.StartDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SluttDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.SluttDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SluttDato' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.SluttDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sykemeldt_før_behandling() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.Sykemeldt_før_behandlingColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sykemeldt før behandling' in table 'tbl_BehandlingsSerie' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.Sykemeldt_før_behandlingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SykemeldtUnderBehandling() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.SykemeldtUnderBehandlingColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SykemeldtUnderBehandling' in table 'tbl_BehandlingsSerie' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.SykemeldtUnderBehandlingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SykemeldtEtterBehandling() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.SykemeldtEtterBehandlingColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SykemeldtEtterBehandling' in table 'tbl_BehandlingsSerie' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.SykemeldtEtterBehandlingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Legens_diagnose() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.Legens_diagnoseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Legens diagnose' in table 'tbl_BehandlingsSerie' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.Legens_diagnoseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DiagnoseGruppe1() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.DiagnoseGruppe1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagnoseGruppe1' in table 'tbl_BehandlingsSerie' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.DiagnoseGruppe1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DiagnoseGruppe2() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.DiagnoseGruppe2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagnoseGruppe2' in table 'tbl_BehandlingsSerie' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.DiagnoseGruppe2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DiagnoseGruppe3() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.DiagnoseGruppe3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiagnoseGruppe3' in table 'tbl_BehandlingsSerie' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.DiagnoseGruppe3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property HenvistAnt() As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.HenvistAntColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HenvistAnt' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.HenvistAntColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TerapeutID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.TerapeutIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerapeutID' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.TerapeutIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SisteEpikriseDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.SisteEpikriseDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SisteEpikriseDato' in table 'tbl_BehandlingsSerie' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.SisteEpikriseDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TidsbegrensetDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.TidsbegrensetDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TidsbegrensetDato' in table 'tbl_BehandlingsSerie' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.TidsbegrensetDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property DatoFørsteOppgjør() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.DatoFørsteOppgjørColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatoFørsteOppgjør' in table 'tbl_BehandlingsSerie' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.DatoFørsteOppgjørColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FrikortDato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.FrikortDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrikortDato' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.FrikortDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property tilsagnFraTrygdekontor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.tilsagnFraTrygdekontorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tilsagnFraTrygdekontor' in table 'tbl_BehandlingsSerie' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.tilsagnFraTrygdekontorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ViktigeFunn() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.ViktigeFunnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ViktigeFunn' in table 'tbl_BehandlingsSerie' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.ViktigeFunnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Operasjonsdato() As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.OperasjonsdatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Operasjonsdato' in table 'tbl_BehandlingsSerie' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.OperasjonsdatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property SykdomsBeskrivelse() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_BehandlingsSerie.SykdomsBeskrivelseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SykdomsBeskrivelse' in table 'tbl_BehandlingsSerie' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_BehandlingsSerie.SykdomsBeskrivelseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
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
        
    End Class
    
End Class
