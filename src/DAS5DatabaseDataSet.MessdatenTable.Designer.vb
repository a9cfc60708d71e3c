Option Strict Off
Option Explicit On

Partial Public Class DAS5DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MessdatenDataTable
        Inherits Global.System.Data.TypedTableBase(Of MessdatenRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddMessdatenRow(ByVal DatumUhrzeit As Date, ByVal KUNDENID As Long, ByVal MESSORTID As Long, ByVal parentMessungenRowByMessungen_Messdaten As MessungenRow, ByVal O2 As Single, ByVal CO As Single, ByVal NO As Single, ByVal NO2 As Single, ByVal SO2 As Single, ByVal Temp_Gas As Single, ByVal Temp_Luft As Single, ByVal Zug As Single, ByVal CO2 As Single, ByVal Eta As Single, ByVal Verluste As Single, ByVal Lambda As Single, ByVal Taupunkt As Single, ByVal Gift_Index As Single, ByVal O2_CO As Single, ByVal CO_CO_0Prozent As Single, ByVal CO_CO As Single, ByVal O2_Ring As Single, ByVal Temp_Kessel As Single, ByVal Temp_Sensor As Single, ByVal O2_Bezug As Single, ByVal Normiert As String, ByVal Brennstoff_Index As Short, ByVal Brennstoff_Text As String, ByVal Russzahl_1 As String, ByVal Russzahl_2 As String, ByVal Russzahl_3 As String, ByVal Text_1 As String, ByVal Text_2 As String, ByVal Text_3_KDNR As String, ByVal Seriennummer As String, ByVal CO_Ring As Single, ByVal Zug_Ring As Single, ByVal CxHy As Single, ByVal Temp1_DeltaT As Single, ByVal Temp2_DeltaT As Single, ByVal Kommentar_1 As String, ByVal Kommentar_2 As String, ByVal Kommentar_3 As String, ByVal Kommentar_4 As String, ByVal _4Pascal As Single, ByVal Luftdruck As Single, ByVal CO_Einheit1 As Single, ByVal NO_Einheit1 As Single, ByVal NO2_Einheit1 As Single, ByVal NOx_Einheit1 As Single, ByVal SO2_Einheit1 As Single, ByVal Einheit1_Index As Short, ByVal CO_Einheit2 As Single, ByVal NO_Einheit2 As Single, ByVal NO2_Einheit2 As Single, ByVal NOx_Einheit2 As Single, ByVal SO2_Einheit2 As Single, ByVal Einheit2_Index As Short, ByVal Ölderivat_Index As String, ByVal H2 As Single, ByVal H2_Einheit1 As Short, ByVal S6 As Single, ByVal S6_Einheit1 As Short, ByVal Flow As Single, ByVal CO_Umgebung As Single, ByVal Reserved_N1 As Single, ByVal Reserved_N2 As Single, ByVal Reserved_N3 As Single, ByVal Reserved_N4 As Single, ByVal Reserved_T1 As String, ByVal Reserved_T2 As String, ByVal Reserved_T3 As String, ByVal Reserved_T4 As String) As MessdatenRow
            Dim rowMessdatenRow As MessdatenRow = CType(Me.NewRow,MessdatenRow)
            Dim columnValuesArray() As Object = New Object() {DatumUhrzeit, KUNDENID, MESSORTID, Nothing, Nothing, O2, CO, NO, NO2, SO2, Temp_Gas, Temp_Luft, Zug, CO2, Eta, Verluste, Lambda, Taupunkt, Gift_Index, O2_CO, CO_CO_0Prozent, CO_CO, O2_Ring, Temp_Kessel, Temp_Sensor, O2_Bezug, Normiert, Brennstoff_Index, Brennstoff_Text, Russzahl_1, Russzahl_2, Russzahl_3, Text_1, Text_2, Text_3_KDNR, Seriennummer, CO_Ring, Zug_Ring, CxHy, Temp1_DeltaT, Temp2_DeltaT, Kommentar_1, Kommentar_2, Kommentar_3, Kommentar_4, _4Pascal, Luftdruck, CO_Einheit1, NO_Einheit1, NO2_Einheit1, NOx_Einheit1, SO2_Einheit1, Einheit1_Index, CO_Einheit2, NO_Einheit2, NO2_Einheit2, NOx_Einheit2, SO2_Einheit2, Einheit2_Index, Ölderivat_Index, H2, H2_Einheit1, S6, S6_Einheit1, Flow, CO_Umgebung, Reserved_N1, Reserved_N2, Reserved_N3, Reserved_N4, Reserved_T1, Reserved_T2, Reserved_T3, Reserved_T4}
            If (Not (parentMessungenRowByMessungen_Messdaten) Is Nothing) Then
                columnValuesArray(3) = parentMessungenRowByMessungen_Messdaten(5)
            End If
            rowMessdatenRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMessdatenRow)
            Return rowMessdatenRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByMESSDATENID(ByVal MESSDATENID As Long) As MessdatenRow
            Return CType(Me.Rows.Find(New Object() {MESSDATENID}),MessdatenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MessdatenDataTable = CType(MyBase.Clone,MessdatenDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MessdatenDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnDatumUhrzeit = MyBase.Columns("DatumUhrzeit")
            Me.columnKUNDENID = MyBase.Columns("KUNDENID")
            Me.columnMESSORTID = MyBase.Columns("MESSORTID")
            Me.columnMESSUNGID = MyBase.Columns("MESSUNGID")
            Me.columnMESSDATENID = MyBase.Columns("MESSDATENID")
            Me.columnO2 = MyBase.Columns("O2")
            Me.columnCO = MyBase.Columns("CO")
            Me.columnNO = MyBase.Columns("NO")
            Me.columnNO2 = MyBase.Columns("NO2")
            Me.columnSO2 = MyBase.Columns("SO2")
            Me.columnTemp_Gas = MyBase.Columns("Temp_Gas")
            Me.columnTemp_Luft = MyBase.Columns("Temp_Luft")
            Me.columnZug = MyBase.Columns("Zug")
            Me.columnCO2 = MyBase.Columns("CO2")
            Me.columnEta = MyBase.Columns("Eta")
            Me.columnVerluste = MyBase.Columns("Verluste")
            Me.columnLambda = MyBase.Columns("Lambda")
            Me.columnTaupunkt = MyBase.Columns("Taupunkt")
            Me.columnGift_Index = MyBase.Columns("Gift_Index")
            Me.columnO2_CO = MyBase.Columns("O2_CO")
            Me.columnCO_CO_0Prozent = MyBase.Columns("CO_CO_0Prozent")
            Me.columnCO_CO = MyBase.Columns("CO_CO")
            Me.columnO2_Ring = MyBase.Columns("O2_Ring")
            Me.columnTemp_Kessel = MyBase.Columns("Temp_Kessel")
            Me.columnTemp_Sensor = MyBase.Columns("Temp_Sensor")
            Me.columnO2_Bezug = MyBase.Columns("O2_Bezug")
            Me.columnNormiert = MyBase.Columns("Normiert")
            Me.columnBrennstoff_Index = MyBase.Columns("Brennstoff_Index")
            Me.columnBrennstoff_Text = MyBase.Columns("Brennstoff_Text")
            Me.columnRusszahl_1 = MyBase.Columns("Russzahl_1")
            Me.columnRusszahl_2 = MyBase.Columns("Russzahl_2")
            Me.columnRusszahl_3 = MyBase.Columns("Russzahl_3")
            Me.columnText_1 = MyBase.Columns("Text_1")
            Me.columnText_2 = MyBase.Columns("Text_2")
            Me.columnText_3_KDNR = MyBase.Columns("Text_3_KDNR")
            Me.columnSeriennummer = MyBase.Columns("Seriennummer")
            Me.columnCO_Ring = MyBase.Columns("CO_Ring")
            Me.columnZug_Ring = MyBase.Columns("Zug_Ring")
            Me.columnCxHy = MyBase.Columns("CxHy")
            Me.columnTemp1_DeltaT = MyBase.Columns("Temp1_DeltaT")
            Me.columnTemp2_DeltaT = MyBase.Columns("Temp2_DeltaT")
            Me.columnKommentar_1 = MyBase.Columns("Kommentar_1")
            Me.columnKommentar_2 = MyBase.Columns("Kommentar_2")
            Me.columnKommentar_3 = MyBase.Columns("Kommentar_3")
            Me.columnKommentar_4 = MyBase.Columns("Kommentar_4")
            Me.column4Pascal = MyBase.Columns("4Pascal")
            Me.columnLuftdruck = MyBase.Columns("Luftdruck")
            Me.columnCO_Einheit1 = MyBase.Columns("CO_Einheit1")
            Me.columnNO_Einheit1 = MyBase.Columns("NO_Einheit1")
            Me.columnNO2_Einheit1 = MyBase.Columns("NO2_Einheit1")
            Me.columnNOx_Einheit1 = MyBase.Columns("NOx_Einheit1")
            Me.columnSO2_Einheit1 = MyBase.Columns("SO2_Einheit1")
            Me.columnEinheit1_Index = MyBase.Columns("Einheit1_Index")
            Me.columnCO_Einheit2 = MyBase.Columns("CO_Einheit2")
            Me.columnNO_Einheit2 = MyBase.Columns("NO_Einheit2")
            Me.columnNO2_Einheit2 = MyBase.Columns("NO2_Einheit2")
            Me.columnNOx_Einheit2 = MyBase.Columns("NOx_Einheit2")
            Me.columnSO2_Einheit2 = MyBase.Columns("SO2_Einheit2")
            Me.columnEinheit2_Index = MyBase.Columns("Einheit2_Index")
            Me.columnÖlderivat_Index = MyBase.Columns("Ölderivat_Index")
            Me.columnH2 = MyBase.Columns("H2")
            Me.columnH2_Einheit1 = MyBase.Columns("H2_Einheit1")
            Me.columnS6 = MyBase.Columns("S6")
            Me.columnS6_Einheit1 = MyBase.Columns("S6_Einheit1")
            Me.columnFlow = MyBase.Columns("Flow")
            Me.columnCO_Umgebung = MyBase.Columns("CO_Umgebung")
            Me.columnReserved_N1 = MyBase.Columns("Reserved_N1")
            Me.columnReserved_N2 = MyBase.Columns("Reserved_N2")
            Me.columnReserved_N3 = MyBase.Columns("Reserved_N3")
            Me.columnReserved_N4 = MyBase.Columns("Reserved_N4")
            Me.columnReserved_T1 = MyBase.Columns("Reserved_T1")
            Me.columnReserved_T2 = MyBase.Columns("Reserved_T2")
            Me.columnReserved_T3 = MyBase.Columns("Reserved_T3")
            Me.columnReserved_T4 = MyBase.Columns("Reserved_T4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnDatumUhrzeit = New Global.System.Data.DataColumn("DatumUhrzeit", GetType(Global.System.DateTime), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDatumUhrzeit)
            Me.columnKUNDENID = New Global.System.Data.DataColumn("KUNDENID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUNDENID)
            Me.columnMESSORTID = New Global.System.Data.DataColumn("MESSORTID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMESSORTID)
            Me.columnMESSUNGID = New Global.System.Data.DataColumn("MESSUNGID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMESSUNGID)
            Me.columnMESSDATENID = New Global.System.Data.DataColumn("MESSDATENID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMESSDATENID)
            Me.columnO2 = New Global.System.Data.DataColumn("O2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO2)
            Me.columnCO = New Global.System.Data.DataColumn("CO", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO)
            Me.columnNO = New Global.System.Data.DataColumn("NO", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO)
            Me.columnNO2 = New Global.System.Data.DataColumn("NO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO2)
            Me.columnSO2 = New Global.System.Data.DataColumn("SO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSO2)
            Me.columnTemp_Gas = New Global.System.Data.DataColumn("Temp_Gas", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp_Gas)
            Me.columnTemp_Luft = New Global.System.Data.DataColumn("Temp_Luft", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp_Luft)
            Me.columnZug = New Global.System.Data.DataColumn("Zug", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZug)
            Me.columnCO2 = New Global.System.Data.DataColumn("CO2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO2)
            Me.columnEta = New Global.System.Data.DataColumn("Eta", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEta)
            Me.columnVerluste = New Global.System.Data.DataColumn("Verluste", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVerluste)
            Me.columnLambda = New Global.System.Data.DataColumn("Lambda", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLambda)
            Me.columnTaupunkt = New Global.System.Data.DataColumn("Taupunkt", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaupunkt)
            Me.columnGift_Index = New Global.System.Data.DataColumn("Gift_Index", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGift_Index)
            Me.columnO2_CO = New Global.System.Data.DataColumn("O2_CO", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO2_CO)
            Me.columnCO_CO_0Prozent = New Global.System.Data.DataColumn("CO_CO_0Prozent", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_CO_0Prozent)
            Me.columnCO_CO = New Global.System.Data.DataColumn("CO_CO", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_CO)
            Me.columnO2_Ring = New Global.System.Data.DataColumn("O2_Ring", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO2_Ring)
            Me.columnTemp_Kessel = New Global.System.Data.DataColumn("Temp_Kessel", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp_Kessel)
            Me.columnTemp_Sensor = New Global.System.Data.DataColumn("Temp_Sensor", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp_Sensor)
            Me.columnO2_Bezug = New Global.System.Data.DataColumn("O2_Bezug", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnO2_Bezug)
            Me.columnNormiert = New Global.System.Data.DataColumn("Normiert", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormiert)
            Me.columnBrennstoff_Index = New Global.System.Data.DataColumn("Brennstoff_Index", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrennstoff_Index)
            Me.columnBrennstoff_Text = New Global.System.Data.DataColumn("Brennstoff_Text", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrennstoff_Text)
            Me.columnRusszahl_1 = New Global.System.Data.DataColumn("Russzahl_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRusszahl_1)
            Me.columnRusszahl_2 = New Global.System.Data.DataColumn("Russzahl_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRusszahl_2)
            Me.columnRusszahl_3 = New Global.System.Data.DataColumn("Russzahl_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRusszahl_3)
            Me.columnText_1 = New Global.System.Data.DataColumn("Text_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_1)
            Me.columnText_2 = New Global.System.Data.DataColumn("Text_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_2)
            Me.columnText_3_KDNR = New Global.System.Data.DataColumn("Text_3_KDNR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnText_3_KDNR)
            Me.columnSeriennummer = New Global.System.Data.DataColumn("Seriennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeriennummer)
            Me.columnCO_Ring = New Global.System.Data.DataColumn("CO_Ring", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_Ring)
            Me.columnZug_Ring = New Global.System.Data.DataColumn("Zug_Ring", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZug_Ring)
            Me.columnCxHy = New Global.System.Data.DataColumn("CxHy", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCxHy)
            Me.columnTemp1_DeltaT = New Global.System.Data.DataColumn("Temp1_DeltaT", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp1_DeltaT)
            Me.columnTemp2_DeltaT = New Global.System.Data.DataColumn("Temp2_DeltaT", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemp2_DeltaT)
            Me.columnKommentar_1 = New Global.System.Data.DataColumn("Kommentar_1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar_1)
            Me.columnKommentar_2 = New Global.System.Data.DataColumn("Kommentar_2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar_2)
            Me.columnKommentar_3 = New Global.System.Data.DataColumn("Kommentar_3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar_3)
            Me.columnKommentar_4 = New Global.System.Data.DataColumn("Kommentar_4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKommentar_4)
            Me.column4Pascal = New Global.System.Data.DataColumn("4Pascal", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            Me.column4Pascal.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column4Pascal")
            Me.column4Pascal.ExtendedProperties.Add("Generator_UserColumnName", "4Pascal")
            MyBase.Columns.Add(Me.column4Pascal)
            Me.columnLuftdruck = New Global.System.Data.DataColumn("Luftdruck", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLuftdruck)
            Me.columnCO_Einheit1 = New Global.System.Data.DataColumn("CO_Einheit1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_Einheit1)
            Me.columnNO_Einheit1 = New Global.System.Data.DataColumn("NO_Einheit1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_Einheit1)
            Me.columnNO2_Einheit1 = New Global.System.Data.DataColumn("NO2_Einheit1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO2_Einheit1)
            Me.columnNOx_Einheit1 = New Global.System.Data.DataColumn("NOx_Einheit1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOx_Einheit1)
            Me.columnSO2_Einheit1 = New Global.System.Data.DataColumn("SO2_Einheit1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSO2_Einheit1)
            Me.columnEinheit1_Index = New Global.System.Data.DataColumn("Einheit1_Index", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinheit1_Index)
            Me.columnCO_Einheit2 = New Global.System.Data.DataColumn("CO_Einheit2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_Einheit2)
            Me.columnNO_Einheit2 = New Global.System.Data.DataColumn("NO_Einheit2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_Einheit2)
            Me.columnNO2_Einheit2 = New Global.System.Data.DataColumn("NO2_Einheit2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO2_Einheit2)
            Me.columnNOx_Einheit2 = New Global.System.Data.DataColumn("NOx_Einheit2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOx_Einheit2)
            Me.columnSO2_Einheit2 = New Global.System.Data.DataColumn("SO2_Einheit2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSO2_Einheit2)
            Me.columnEinheit2_Index = New Global.System.Data.DataColumn("Einheit2_Index", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEinheit2_Index)
            Me.columnÖlderivat_Index = New Global.System.Data.DataColumn("Ölderivat_Index", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÖlderivat_Index)
            Me.columnH2 = New Global.System.Data.DataColumn("H2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH2)
            Me.columnH2_Einheit1 = New Global.System.Data.DataColumn("H2_Einheit1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnH2_Einheit1)
            Me.columnS6 = New Global.System.Data.DataColumn("S6", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6)
            Me.columnS6_Einheit1 = New Global.System.Data.DataColumn("S6_Einheit1", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6_Einheit1)
            Me.columnFlow = New Global.System.Data.DataColumn("Flow", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlow)
            Me.columnCO_Umgebung = New Global.System.Data.DataColumn("CO_Umgebung", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCO_Umgebung)
            Me.columnReserved_N1 = New Global.System.Data.DataColumn("Reserved_N1", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserved_N1)
            Me.columnReserved_N2 = New Global.System.Data.DataColumn("Reserved_N2", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserved_N2)
            Me.columnReserved_N3 = New Global.System.Data.DataColumn("Reserved_N3", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserved_N3)
            Me.columnReserved_N4 = New Global.System.Data.DataColumn("Reserved_N4", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserved_N4)
            Me.columnReserved_T1 = New Global.System.Data.DataColumn("Reserved_T1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserved_T1)
            Me.columnReserved_T2 = New Global.System.Data.DataColumn("Reserved_T2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserved_T2)
            Me.columnReserved_T3 = New Global.System.Data.DataColumn("Reserved_T3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserved_T3)
            Me.columnReserved_T4 = New Global.System.Data.DataColumn("Reserved_T4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReserved_T4)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMESSDATENID}, true))
            Me.columnMESSDATENID.AutoIncrement = true
            Me.columnMESSDATENID.AutoIncrementSeed = 1
            Me.columnMESSDATENID.AllowDBNull = false
            Me.columnMESSDATENID.ReadOnly = true
            Me.columnMESSDATENID.Unique = true
            Me.columnBrennstoff_Text.MaxLength = 20
            Me.columnRusszahl_1.MaxLength = 3
            Me.columnRusszahl_2.MaxLength = 3
            Me.columnRusszahl_3.MaxLength = 3
            Me.columnText_1.MaxLength = 20
            Me.columnText_2.MaxLength = 20
            Me.columnText_3_KDNR.MaxLength = 16
            Me.columnSeriennummer.MaxLength = 20
            Me.columnKommentar_1.MaxLength = 20
            Me.columnKommentar_2.MaxLength = 20
            Me.columnKommentar_3.MaxLength = 20
            Me.columnKommentar_4.MaxLength = 20
            Me.columnÖlderivat_Index.MaxLength = 1
            Me.columnReserved_T1.MaxLength = 20
            Me.columnReserved_T2.MaxLength = 20
            Me.columnReserved_T3.MaxLength = 20
            Me.columnReserved_T4.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMessdatenRow() As MessdatenRow
            Return CType(Me.NewRow,MessdatenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MessdatenRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MessdatenRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MessdatenRowChangedEvent) Is Nothing) Then
                RaiseEvent MessdatenRowChanged(Me, New MessdatenRowChangeEvent(CType(e.Row,MessdatenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MessdatenRowChangingEvent) Is Nothing) Then
                RaiseEvent MessdatenRowChanging(Me, New MessdatenRowChangeEvent(CType(e.Row,MessdatenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MessdatenRowDeletedEvent) Is Nothing) Then
                RaiseEvent MessdatenRowDeleted(Me, New MessdatenRowChangeEvent(CType(e.Row,MessdatenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MessdatenRowDeletingEvent) Is Nothing) Then
                RaiseEvent MessdatenRowDeleting(Me, New MessdatenRowChangeEvent(CType(e.Row,MessdatenRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMessdatenRow(ByVal row As MessdatenRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
