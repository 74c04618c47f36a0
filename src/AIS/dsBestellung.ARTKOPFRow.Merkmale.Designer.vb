Namespace AIS
Partial Public Class dsBestellung
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ARTKOPFRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Qual3() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.Qual3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Qual3 in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.Qual3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property liefdatvon() As Date
            Get
                Return CType(Me(Me.tableARTKOPF.liefdatvonColumn),Date)
            End Get
            Set
                Me(Me.tableARTKOPF.liefdatvonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property liefdatbis() As Date
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.liefdatbisColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte liefdatbis in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.liefdatbisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ALO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.ALOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ALO in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.ALOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ANI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.ANIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ANI in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.ANIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BLU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.BLUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BLU in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.BLUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BLW() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.BLWColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BLW in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.BLWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.BUNColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BUN in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.BUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ETH() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.ETHColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ETH in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.ETHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FOT() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.FOTColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FOT in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.FOTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GRA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.GRAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GRA in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.GRAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property KAR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.KARColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte KAR in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.KARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MARI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.MARIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MARI in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.MARIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PAI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.PAIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PAI in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.PAIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.PLAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PLA in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.PLAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STK() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.STKColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte STK in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.STKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STR() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.STRColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte STR in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.STRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.TUPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TUP in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.TUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BEA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.BEAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BEA in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.BEAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BAN() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.BANColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BAN in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.BANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BLA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.BLAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BLA in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.BLAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRI() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.TRIColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TRI in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.TRIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PUP() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.PUPColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte PUP in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.PUPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUS() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.BUSColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BUS in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.BUSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BUE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.BUEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BUE in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.BUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IBU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.IBUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IBU in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.IBUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HUE() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.HUEColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HUE in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.HUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property hbu() As String
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.hbuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HBU in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.hbuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TSL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.TSLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TSL in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.TSLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VSH() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.VSHColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VSH in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.VSHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TRV() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.TRVColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TRV in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.TRVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TAU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.TAUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TAU in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.TAUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TAB() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.TABColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TAB in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.TABColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TWA() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.TWAColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TWA in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.TWAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SCL() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.SCLColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SCL in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.SCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HSC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.HSCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte HSC in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.HSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SPC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.SPCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SPC in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.SPCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SUC() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.SUCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SUC in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.SUCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property STU() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableARTKOPF.STUColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte STU in Tabelle ARTKOPF ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARTKOPF.STUColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
End Namespace
