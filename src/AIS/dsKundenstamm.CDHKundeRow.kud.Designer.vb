Namespace AIS
Partial Public Class dsKundenstamm
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CDHKundeRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kud() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kudColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kud in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kudColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kkd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kkdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kkd in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kkdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ktd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.ktdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ktd in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.ktdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kbd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kbdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kbd in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kbdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property knd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kndColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte knd in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kbt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kbtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kbt in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kbtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kbi() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kbiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kbi in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kbiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kbs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kbsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kbs in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kbsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kto() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.ktoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kto in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.ktoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kgm() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kgmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kgm in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kgmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kka() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kkaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kka in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kkaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kss() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kssColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kss in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kssColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kkg() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kkgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kkg in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kkgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kko() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kkoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kko in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kkoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kbr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kbrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kbr in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kge() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kge in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kgeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ksk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kskColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ksk in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kskColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kwn() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kwnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kwn in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kwnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kla() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.klaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kla in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.klaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kln() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.klnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kln in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.klnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kpg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kpgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kpg in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kpgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kra() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kraColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kra in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kra2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kra2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kra2 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kra2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kzk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kzkColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kzk in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kzkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kvp() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kvpColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kvp in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kvpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kvk() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kvkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kvk in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kvkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kva() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kvaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kva in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kus() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kus in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kkl() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kklColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kkl in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kklColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kzm() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kzmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kzm in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kzmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kbp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kbpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kbp in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kbpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kbu() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kbuColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kbu in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kbuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property km1() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.km1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte km1 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.km1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property km2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.km2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte km2 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.km2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property km3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.km3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte km3 in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.km3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kdn() As String
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kdnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kdn in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kdnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property kfs() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.kfsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte kfs in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.kfsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property klz() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.klzColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte klz in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.klzColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property klzd() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCDHKunde.klzdColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte klzd in Tabelle CDHKunde ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCDHKunde.klzdColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
