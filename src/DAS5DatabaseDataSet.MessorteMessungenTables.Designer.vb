Option Strict Off
Option Explicit On

Partial Public Class DAS5DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MessorteDataTable
        Inherits Global.System.Data.TypedTableBase(Of MessorteRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Brenner_TypColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrenner_Typ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Brenner_LeistungColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrenner_Leistung
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Brenner_Leistung_EinheitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrenner_Leistung_Einheit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Brenner_HerstellungsjahrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrenner_Herstellungsjahr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Brenner_SeriennummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrenner_Seriennummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Brenner_ArtikelnummerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrenner_Artikelnummer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MessorteRow
            Get
                Return CType(Me.Rows(index),MessorteRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MessorteRowChanging As MessorteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MessorteRowChanged As MessorteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MessorteRowDeleting As MessorteRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event MessorteRowDeleted As MessorteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddMessorteRow(ByVal row As MessorteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddMessorteRow( _
                    ByVal Anlagennummer As String,  _
                    ByVal Messortname As String,  _
                    ByVal Strasse As String,  _
                    ByVal PLZ As String,  _
                    ByVal Ort As String,  _
                    ByVal Ansprechpartner As String,  _
                    ByVal Telefon As String,  _
                    ByVal Email As String,  _
                    ByVal Mobiltelefon As String,  _
                    ByVal Bemerkung As String,  _
                    ByVal Telefax As String,  _
                    ByVal parentKundenRowByKunden_Messorte As KundenRow,  _
                    ByVal Wieeigentümer As Boolean,  _
                    ByVal Zählernummer As String,  _
                    ByVal Werksnummer As String,  _
                    ByVal Brennstoff As String,  _
                    ByVal Düsengröße_Öl As String,  _
                    ByVal Sprühwinkel_Öl As String,  _
                    ByVal Öldruck_Öl As String,  _
                    ByVal Leitungsart_Gas As String,  _
                    ByVal Leitungsvolumen_Gas As String,  _
                    ByVal Betriebsdruck_Gas As String,  _
                    ByVal Kessel_Hersteller As String,  _
                    ByVal Kessel_Typ As String,  _
                    ByVal Kessel_Leistung As String,  _
                    ByVal Kessel_Leistung_Einheit As String,  _
                    ByVal Kessel_Herstellungsjahr As String,  _
                    ByVal Brenner_Hersteller As String,  _
                    ByVal Brenner_Typ As String,  _
                    ByVal Brenner_Leistung As String,  _
                    ByVal Brenner_Leistung_Einheit As String,  _
                    ByVal Brenner_Herstellungsjahr As String,  _
                    ByVal Brenner_Seriennummer As String,  _
                    ByVal Brenner_Artikelnummer As String) As MessorteRow
            Dim rowMessorteRow As MessorteRow = CType(Me.NewRow,MessorteRow)
            Dim columnValuesArray() As Object = New Object() {Anlagennummer, Messortname, Strasse, PLZ, Ort, Ansprechpartner, Telefon, Email, Mobiltelefon, Bemerkung, Telefax, Nothing, Nothing, Wieeigentümer, Zählernummer, Werksnummer, Brennstoff, Düsengröße_Öl, Sprühwinkel_Öl, Öldruck_Öl, Leitungsart_Gas, Leitungsvolumen_Gas, Betriebsdruck_Gas, Kessel_Hersteller, Kessel_Typ, Kessel_Leistung, Kessel_Leistung_Einheit, Kessel_Herstellungsjahr, Brenner_Hersteller, Brenner_Typ, Brenner_Leistung, Brenner_Leistung_Einheit, Brenner_Herstellungsjahr, Brenner_Seriennummer, Brenner_Artikelnummer}
            If (Not (parentKundenRowByKunden_Messorte) Is Nothing) Then
                columnValuesArray(11) = parentKundenRowByKunden_Messorte(5)
            End If
            rowMessorteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMessorteRow)
            Return rowMessorteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByMESSORTID(ByVal MESSORTID As Long) As MessorteRow
            Return CType(Me.Rows.Find(New Object() {MESSORTID}),MessorteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MessorteDataTable = CType(MyBase.Clone,MessorteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MessorteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAnlagennummer = MyBase.Columns("Anlagennummer")
            Me.columnMessortname = MyBase.Columns("Messortname")
            Me.columnStrasse = MyBase.Columns("Strasse")
            Me.columnPLZ = MyBase.Columns("PLZ")
            Me.columnOrt = MyBase.Columns("Ort")
            Me.columnAnsprechpartner = MyBase.Columns("Ansprechpartner")
            Me.columnTelefon = MyBase.Columns("Telefon")
            Me.columnEmail = MyBase.Columns("Email")
            Me.columnMobiltelefon = MyBase.Columns("Mobiltelefon")
            Me.columnBemerkung = MyBase.Columns("Bemerkung")
            Me.columnTelefax = MyBase.Columns("Telefax")
            Me.columnKUNDENID = MyBase.Columns("KUNDENID")
            Me.columnMESSORTID = MyBase.Columns("MESSORTID")
            Me.columnWieeigentümer = MyBase.Columns("Wieeigentümer")
            Me.columnZählernummer = MyBase.Columns("Zählernummer")
            Me.columnWerksnummer = MyBase.Columns("Werksnummer")
            Me.columnBrennstoff = MyBase.Columns("Brennstoff")
            Me.columnDüsengröße_Öl = MyBase.Columns("Düsengröße_Öl")
            Me.columnSprühwinkel_Öl = MyBase.Columns("Sprühwinkel_Öl")
            Me.columnÖldruck_Öl = MyBase.Columns("Öldruck_Öl")
            Me.columnLeitungsart_Gas = MyBase.Columns("Leitungsart_Gas")
            Me.columnLeitungsvolumen_Gas = MyBase.Columns("Leitungsvolumen_Gas")
            Me.columnBetriebsdruck_Gas = MyBase.Columns("Betriebsdruck_Gas")
            Me.columnKessel_Hersteller = MyBase.Columns("Kessel_Hersteller")
            Me.columnKessel_Typ = MyBase.Columns("Kessel_Typ")
            Me.columnKessel_Leistung = MyBase.Columns("Kessel_Leistung")
            Me.columnKessel_Leistung_Einheit = MyBase.Columns("Kessel_Leistung_Einheit")
            Me.columnKessel_Herstellungsjahr = MyBase.Columns("Kessel_Herstellungsjahr")
            Me.columnBrenner_Hersteller = MyBase.Columns("Brenner_Hersteller")
            Me.columnBrenner_Typ = MyBase.Columns("Brenner_Typ")
            Me.columnBrenner_Leistung = MyBase.Columns("Brenner_Leistung")
            Me.columnBrenner_Leistung_Einheit = MyBase.Columns("Brenner_Leistung_Einheit")
            Me.columnBrenner_Herstellungsjahr = MyBase.Columns("Brenner_Herstellungsjahr")
            Me.columnBrenner_Seriennummer = MyBase.Columns("Brenner_Seriennummer")
            Me.columnBrenner_Artikelnummer = MyBase.Columns("Brenner_Artikelnummer")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAnlagennummer = New Global.System.Data.DataColumn("Anlagennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnlagennummer)
            Me.columnMessortname = New Global.System.Data.DataColumn("Messortname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMessortname)
            Me.columnStrasse = New Global.System.Data.DataColumn("Strasse", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrasse)
            Me.columnPLZ = New Global.System.Data.DataColumn("PLZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLZ)
            Me.columnOrt = New Global.System.Data.DataColumn("Ort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOrt)
            Me.columnAnsprechpartner = New Global.System.Data.DataColumn("Ansprechpartner", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnsprechpartner)
            Me.columnTelefon = New Global.System.Data.DataColumn("Telefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefon)
            Me.columnEmail = New Global.System.Data.DataColumn("Email", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmail)
            Me.columnMobiltelefon = New Global.System.Data.DataColumn("Mobiltelefon", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMobiltelefon)
            Me.columnBemerkung = New Global.System.Data.DataColumn("Bemerkung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBemerkung)
            Me.columnTelefax = New Global.System.Data.DataColumn("Telefax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTelefax)
            Me.columnKUNDENID = New Global.System.Data.DataColumn("KUNDENID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKUNDENID)
            Me.columnMESSORTID = New Global.System.Data.DataColumn("MESSORTID", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMESSORTID)
            Me.columnWieeigentümer = New Global.System.Data.DataColumn("Wieeigentümer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWieeigentümer)
            Me.columnZählernummer = New Global.System.Data.DataColumn("Zählernummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZählernummer)
            Me.columnWerksnummer = New Global.System.Data.DataColumn("Werksnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWerksnummer)
            Me.columnBrennstoff = New Global.System.Data.DataColumn("Brennstoff", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrennstoff)
            Me.columnDüsengröße_Öl = New Global.System.Data.DataColumn("Düsengröße_Öl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDüsengröße_Öl)
            Me.columnSprühwinkel_Öl = New Global.System.Data.DataColumn("Sprühwinkel_Öl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSprühwinkel_Öl)
            Me.columnÖldruck_Öl = New Global.System.Data.DataColumn("Öldruck_Öl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnÖldruck_Öl)
            Me.columnLeitungsart_Gas = New Global.System.Data.DataColumn("Leitungsart_Gas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeitungsart_Gas)
            Me.columnLeitungsvolumen_Gas = New Global.System.Data.DataColumn("Leitungsvolumen_Gas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeitungsvolumen_Gas)
            Me.columnBetriebsdruck_Gas = New Global.System.Data.DataColumn("Betriebsdruck_Gas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBetriebsdruck_Gas)
            Me.columnKessel_Hersteller = New Global.System.Data.DataColumn("Kessel_Hersteller", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessel_Hersteller)
            Me.columnKessel_Typ = New Global.System.Data.DataColumn("Kessel_Typ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessel_Typ)
            Me.columnKessel_Leistung = New Global.System.Data.DataColumn("Kessel_Leistung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessel_Leistung)
            Me.columnKessel_Leistung_Einheit = New Global.System.Data.DataColumn("Kessel_Leistung_Einheit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessel_Leistung_Einheit)
            Me.columnKessel_Herstellungsjahr = New Global.System.Data.DataColumn("Kessel_Herstellungsjahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKessel_Herstellungsjahr)
            Me.columnBrenner_Hersteller = New Global.System.Data.DataColumn("Brenner_Hersteller", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrenner_Hersteller)
            Me.columnBrenner_Typ = New Global.System.Data.DataColumn("Brenner_Typ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrenner_Typ)
            Me.columnBrenner_Leistung = New Global.System.Data.DataColumn("Brenner_Leistung", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrenner_Leistung)
            Me.columnBrenner_Leistung_Einheit = New Global.System.Data.DataColumn("Brenner_Leistung_Einheit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrenner_Leistung_Einheit)
            Me.columnBrenner_Herstellungsjahr = New Global.System.Data.DataColumn("Brenner_Herstellungsjahr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrenner_Herstellungsjahr)
            Me.columnBrenner_Seriennummer = New Global.System.Data.DataColumn("Brenner_Seriennummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrenner_Seriennummer)
            Me.columnBrenner_Artikelnummer = New Global.System.Data.DataColumn("Brenner_Artikelnummer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrenner_Artikelnummer)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMESSORTID}, true))
            Me.columnAnlagennummer.MaxLength = 100
            Me.columnMessortname.MaxLength = 100
            Me.columnStrasse.MaxLength = 100
            Me.columnPLZ.MaxLength = 100
            Me.columnOrt.MaxLength = 100
            Me.columnAnsprechpartner.MaxLength = 100
            Me.columnTelefon.MaxLength = 100
            Me.columnEmail.MaxLength = 100
            Me.columnMobiltelefon.MaxLength = 100
            Me.columnBemerkung.MaxLength = 100
            Me.columnTelefax.MaxLength = 100
            Me.columnMESSORTID.AutoIncrement = true
            Me.columnMESSORTID.AutoIncrementSeed = 1
            Me.columnMESSORTID.AllowDBNull = false
            Me.columnMESSORTID.ReadOnly = true
            Me.columnMESSORTID.Unique = true
            Me.columnZählernummer.MaxLength = 100
            Me.columnWerksnummer.MaxLength = 100
            Me.columnBrennstoff.MaxLength = 100
            Me.columnDüsengröße_Öl.MaxLength = 100
            Me.columnSprühwinkel_Öl.MaxLength = 100
            Me.columnÖldruck_Öl.MaxLength = 100
            Me.columnLeitungsart_Gas.MaxLength = 100
            Me.columnLeitungsvolumen_Gas.MaxLength = 100
            Me.columnBetriebsdruck_Gas.MaxLength = 100
            Me.columnKessel_Hersteller.MaxLength = 100
            Me.columnKessel_Typ.MaxLength = 100
            Me.columnKessel_Leistung.MaxLength = 100
            Me.columnKessel_Leistung_Einheit.MaxLength = 100
            Me.columnKessel_Herstellungsjahr.MaxLength = 100
            Me.columnBrenner_Hersteller.MaxLength = 100
            Me.columnBrenner_Typ.MaxLength = 100
            Me.columnBrenner_Leistung.MaxLength = 100
            Me.columnBrenner_Leistung_Einheit.MaxLength = 100
            Me.columnBrenner_Herstellungsjahr.MaxLength = 100
            Me.columnBrenner_Seriennummer.MaxLength = 100
            Me.columnBrenner_Artikelnummer.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewMessorteRow() As MessorteRow
            Return CType(Me.NewRow,MessorteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MessorteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MessorteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MessorteRowChanged(Me, New MessorteRowChangeEvent(CType(e.Row,MessorteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MessorteRowChanging(Me, New MessorteRowChangeEvent(CType(e.Row,MessorteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MessorteRowDeleted(Me, New MessorteRowChangeEvent(CType(e.Row,MessorteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MessorteRowDeleting(Me, New MessorteRowChangeEvent(CType(e.Row,MessorteRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveMessorteRow(ByVal row As MessorteRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DAS5DatabaseDataSet = New DAS5DatabaseDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MessorteDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MessungenDataTable
        Inherits Global.System.Data.TypedTableBase(Of MessungenRow)
        
        Private columnStartMessung As Global.System.Data.DataColumn
        
        Private columnEndeMessung As Global.System.Data.DataColumn
        
        Private columnTypMessung As Global.System.Data.DataColumn
        
        Private columnKUNDENID As Global.System.Data.DataColumn
        
        Private columnMESSORTID As Global.System.Data.DataColumn
        
        Private columnMESSUNGID As Global.System.Data.DataColumn
        
        Private columnBemerkung As Global.System.Data.DataColumn
        
        Private columnMessgerät As Global.System.Data.DataColumn
        
        Private columnTechniker As Global.System.Data.DataColumn
        
    End Class
    
End Class
