Option Strict Off
Option Explicit On

Partial Friend Class ATDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class tbl_BehandlingRow
        Inherits Global.System.Data.DataRow
        
        Private tabletbl_Behandling As tbl_BehandlingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TakstkodeID5() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID5' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TakstkodeID6() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID6' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TakstkodeID7() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID7' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TakstkodeID8() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID8' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TakstkodeID9() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID9' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TakstkodeID10() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID10' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TakstkodeID11() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID11' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TakstkodeID12() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID12' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property TakstkodeID13() As String
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TakstkodeID13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakstkodeID13' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TakstkodeID13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakstColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst1' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst2' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst3' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst4' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst5' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst6' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst7' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst8' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst9' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst10' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst11' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst12' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property ReffusjonsTakst13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.ReffusjonsTakst13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReffusjonsTakst13' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.ReffusjonsTakst13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.TilleggColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.TilleggColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg1' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg2' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg3' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg4' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg5' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg6' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg7' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg8' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg9' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg10' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg11' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "16.0.0.0")>  _
        Public Property Tillegg12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabletbl_Behandling.Tillegg12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tillegg12' in table 'tbl_Behandling' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabletbl_Behandling.Tillegg12Column) = value
            End Set
        End Property
        
    End Class
    
End Class
