Option Strict Off
Option Explicit On

Partial Public Class DAS5DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MessdatenRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kommentar_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Kommentar_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kommentar_2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Kommentar_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kommentar_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Kommentar_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kommentar_3' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Kommentar_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kommentar_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Kommentar_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kommentar_4' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Kommentar_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _4Pascal() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten._4PascalColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '4Pascal' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten._4PascalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Luftdruck() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.LuftdruckColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Luftdruck' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.LuftdruckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_Einheit1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.CO_Einheit1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_Einheit1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.CO_Einheit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO_Einheit1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.NO_Einheit1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_Einheit1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.NO_Einheit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO2_Einheit1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.NO2_Einheit1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO2_Einheit1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.NO2_Einheit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOx_Einheit1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.NOx_Einheit1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOx_Einheit1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.NOx_Einheit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2_Einheit1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.SO2_Einheit1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO2_Einheit1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.SO2_Einheit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Einheit1_Index() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Einheit1_IndexColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Einheit1_Index' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Einheit1_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_Einheit2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.CO_Einheit2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_Einheit2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.CO_Einheit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO_Einheit2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.NO_Einheit2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO_Einheit2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.NO_Einheit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO2_Einheit2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.NO2_Einheit2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO2_Einheit2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.NO2_Einheit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NOx_Einheit2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.NOx_Einheit2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOx_Einheit2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.NOx_Einheit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2_Einheit2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.SO2_Einheit2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO2_Einheit2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.SO2_Einheit2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Einheit2_Index() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Einheit2_IndexColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Einheit2_Index' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Einheit2_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Ölderivat_Index() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Ölderivat_IndexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ölderivat_Index' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Ölderivat_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.H2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.H2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property H2_Einheit1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.H2_Einheit1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'H2_Einheit1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.H2_Einheit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S6() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.S6Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S6' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.S6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S6_Einheit1() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.S6_Einheit1Column),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'S6_Einheit1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.S6_Einheit1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Flow() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.FlowColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flow' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.FlowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_Umgebung() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.CO_UmgebungColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_Umgebung' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.CO_UmgebungColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserved_N1() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Reserved_N1Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reserved_N1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Reserved_N1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserved_N2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Reserved_N2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reserved_N2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Reserved_N2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserved_N3() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Reserved_N3Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reserved_N3' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Reserved_N3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserved_N4() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Reserved_N4Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reserved_N4' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Reserved_N4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserved_T1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Reserved_T1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reserved_T1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Reserved_T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserved_T2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Reserved_T2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reserved_T2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Reserved_T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserved_T3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Reserved_T3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reserved_T3' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Reserved_T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reserved_T4() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Reserved_T4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reserved_T4' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Reserved_T4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MessungenRow() As MessungenRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Messungen_Messdaten")),MessungenRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Messungen_Messdaten"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDatumUhrzeitNull() As Boolean
            Return Me.IsNull(Me.tableMessdaten.DatumUhrzeitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDatumUhrzeitNull()
            Me(Me.tableMessdaten.DatumUhrzeitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKUNDENIDNull() As Boolean
            Return Me.IsNull(Me.tableMessdaten.KUNDENIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKUNDENIDNull()
            Me(Me.tableMessdaten.KUNDENIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMESSORTIDNull() As Boolean
            Return Me.IsNull(Me.tableMessdaten.MESSORTIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMESSORTIDNull()
            Me(Me.tableMessdaten.MESSORTIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMESSUNGIDNull() As Boolean
            Return Me.IsNull(Me.tableMessdaten.MESSUNGIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMESSUNGIDNull()
            Me(Me.tableMessdaten.MESSUNGIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsO2Null() As Boolean
            Return Me.IsNull(Me.tableMessdaten.O2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetO2Null()
            Me(Me.tableMessdaten.O2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCONull() As Boolean
            Return Me.IsNull(Me.tableMessdaten.COColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCONull()
            Me(Me.tableMessdaten.COColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNONull() As Boolean
            Return Me.IsNull(Me.tableMessdaten.NOColumn)
        End Function
        
    End Class
    
End Class
