Option Strict Off
Option Explicit On

Partial Public Class DAS5DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MessdatenRow
        Inherits Global.System.Data.DataRow
        
        Private tableMessdaten As MessdatenDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMessdaten = CType(Me.Table,MessdatenDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MESSUNGID() As Long
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.MESSUNGIDColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MESSUNGID' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.MESSUNGIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MESSDATENID() As Long
            Get
                Return CType(Me(Me.tableMessdaten.MESSDATENIDColumn),Long)
            End Get
            Set
                Me(Me.tableMessdaten.MESSDATENIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.O2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.O2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.COColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.COColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.NOColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.NOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.NO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NO2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.NO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.SO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SO2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.SO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Temp_Gas() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Temp_GasColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp_Gas' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Temp_GasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Temp_Luft() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Temp_LuftColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp_Luft' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Temp_LuftColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zug() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.ZugColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zug' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.ZugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO2() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.CO2Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.CO2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Eta() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.EtaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Eta' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.EtaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Verluste() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.VerlusteColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Verluste' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.VerlusteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Lambda() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.LambdaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lambda' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.LambdaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Taupunkt() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.TaupunktColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taupunkt' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.TaupunktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gift_Index() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Gift_IndexColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gift_Index' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Gift_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O2_CO() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.O2_COColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O2_CO' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.O2_COColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_CO_0Prozent() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.CO_CO_0ProzentColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_CO_0Prozent' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.CO_CO_0ProzentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_CO() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.CO_COColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_CO' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.CO_COColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O2_Ring() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.O2_RingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O2_Ring' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.O2_RingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Temp_Kessel() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Temp_KesselColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp_Kessel' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Temp_KesselColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Temp_Sensor() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Temp_SensorColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp_Sensor' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Temp_SensorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property O2_Bezug() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.O2_BezugColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'O2_Bezug' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.O2_BezugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Normiert() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.NormiertColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Normiert' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.NormiertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Brennstoff_Index() As Short
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Brennstoff_IndexColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brennstoff_Index' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Brennstoff_IndexColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Brennstoff_Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Brennstoff_TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Brennstoff_Text' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Brennstoff_TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Russzahl_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Russzahl_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Russzahl_1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Russzahl_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Russzahl_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Russzahl_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Russzahl_2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Russzahl_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Russzahl_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Russzahl_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Russzahl_3' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Russzahl_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Text_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Text_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text_1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Text_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Text_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Text_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text_2' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Text_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Text_3_KDNR() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Text_3_KDNRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Text_3_KDNR' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Text_3_KDNRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Seriennummer() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.SeriennummerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seriennummer' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.SeriennummerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CO_Ring() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.CO_RingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CO_Ring' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.CO_RingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Zug_Ring() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Zug_RingColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zug_Ring' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Zug_RingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CxHy() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.CxHyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CxHy' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.CxHyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Temp1_DeltaT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Temp1_DeltaTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp1_DeltaT' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Temp1_DeltaTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Temp2_DeltaT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Temp2_DeltaTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Temp2_DeltaT' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Temp2_DeltaTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kommentar_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableMessdaten.Kommentar_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Kommentar_1' in table 'Messdaten' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMessdaten.Kommentar_1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
