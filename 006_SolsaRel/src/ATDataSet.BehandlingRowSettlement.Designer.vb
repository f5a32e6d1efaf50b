Option Strict Off
Option Explicit On

Partial Class ATDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class tbl_BehandlingRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg13 As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg13' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BehandlingsTid As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.BehandlingsTidColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BehandlingsTid' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.BehandlingsTidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BTillegg_for_ubekv_arb_tid As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.BTillegg_for_ubekv_arb_tidColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BTillegg for ubekv arb tid' in table 'tbl_Behandling' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.BTillegg_for_ubekv_arb_tidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TilleggForUbekvemArbTid As Byte
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TilleggForUbekvemArbTidColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TilleggForUbekvemArbTid' in table 'tbl_Behandling' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TilleggForUbekvemArbTidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Sum_refusjon As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Sum_refusjonColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sum refusjon' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Sum_refusjonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property PasientAndel As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.PasientAndelColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PasientAndel' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.PasientAndelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Har_betalt As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Har_betaltColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Har betalt' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Har_betaltColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property __Tillegg As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.__TilleggColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '+Tillegg' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.__TilleggColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Avregnet As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.AvregnetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Avregnet' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.AvregnetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property AvregnetDato As Date
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.AvregnetDatoColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AvregnetDato' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.AvregnetDatoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst0 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst0Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst0' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst0Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst1 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst1' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst2 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst2' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst3 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst3' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst4 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst4' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst5 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst5' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst6 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst6' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst7 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst7' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst8 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst8' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst9 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst9' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst10 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst10' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst11 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst11' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst12 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst12' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Takst13 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Takst13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Takst13' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Takst13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property FriKort As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.FriKortColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FriKort' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.FriKortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BehandlingNr As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.BehandlingNrColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BehandlingNr' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.BehandlingNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property frikortBoo As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.frikortBooColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'frikortBoo' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.frikortBooColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property rekv_antal As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.rekv_antalColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'rekv_antal' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.rekv_antalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property gruppe As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.gruppeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gruppe' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.gruppeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property reisetlg As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.reisetlgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'reisetlg' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.reisetlgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property kmg As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.kmgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kmg' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.kmgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BehandlingsType As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.BehandlingsTypeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BehandlingsType' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.BehandlingsTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Manuellterapi As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ManuellterapiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Manuellterapi' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ManuellterapiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property BehType As Short
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.BehTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BehType' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.BehTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property MoteID As Integer
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.MoteIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MoteID' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.MoteIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property LaasNr As Boolean
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.LaasNrColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LaasNr' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.LaasNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TakstkodeID14 As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID14' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID14Column) = value
            End Set
        End Property
        
    End Class
    
End Class
