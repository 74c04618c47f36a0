Namespace AIS
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTPOSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property groesse11() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.groesse11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte groesse11 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.groesse11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property groesse12() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.groesse12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte groesse12 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.groesse12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property groesse13() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.groesse13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte groesse13 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.groesse13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property groesse14() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.groesse14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte groesse14 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.groesse14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property groesse15() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.groesse15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte groesse15 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.groesse15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge01 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge02 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge03 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge04 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge05 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge06 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge07 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge08 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge09 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge10 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge11 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge12 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge13 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge14 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property menge15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.menge15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte menge15 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.menge15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp01() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp01Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp01 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp02() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp02Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp02 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp03() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp03Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp03 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp04() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp04Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp04 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp05() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp05Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp05 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp06() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp06Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp06 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp07() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp07Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp07 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp08() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp08Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp08 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp09() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp09Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp09 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp10 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp11() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp11Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp11 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp12() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp12Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp12 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp13() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp13Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp13 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp14() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp14Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp14 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lp15() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARTPOS.lp15Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte lp15 in Tabelle ARTPOS ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTPOS.lp15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscupNull() As Boolean
            Return Me.IsNull(Me.tableARTPOS.cupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcupNull()
            Me(Me.tableARTPOS.cupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgroesse01Null() As Boolean
            Return Me.IsNull(Me.tableARTPOS.groesse01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgroesse01Null()
            Me(Me.tableARTPOS.groesse01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgroesse02Null() As Boolean
            Return Me.IsNull(Me.tableARTPOS.groesse02Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgroesse02Null()
            Me(Me.tableARTPOS.groesse02Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgroesse03Null() As Boolean
            Return Me.IsNull(Me.tableARTPOS.groesse03Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgroesse03Null()
            Me(Me.tableARTPOS.groesse03Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function Isgroesse04Null() As Boolean
            Return Me.IsNull(Me.tableARTPOS.groesse04Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub Setgroesse04Null()
            Me(Me.tableARTPOS.groesse04Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
End Namespace
