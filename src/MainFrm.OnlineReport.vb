' Fills the report parameter array for an online measurement report from the form's current state.
' Customer and measuring-site fields come from the current rows of the two binding sources. A date
' range is taken from the selected rows of the measurements grid. Remarks are asked for in a
' dialog, and the sender line and logo come from the application settings. The caller must
' allocate the array with at least 32 slots and pass it in; this method fills indexes 0 to 31 in
' place.
Imports DAS5.Messdaten
Imports DAS5.DB_Local


Imports System.IO
Imports System.IO.Ports
Imports System.Data.SqlServerCe
Imports Microsoft.Reporting.WinForms


Imports System.Threading.Thread


Imports System.Drawing.Drawing2D ' LinearGradientBrush

Imports System.Drawing.Printing 'PrintDocument
Imports System.Management 'ManagementObjectSearcher
Imports System.Net.NetworkInformation 'NetworkInterface
Imports Microsoft.Win32
Imports System.Security.Permissions

Partial Public Class MainFrm
    Inherits System.Windows.Forms.Form

#Region "PrepareExportZeitraum"

    ''' <summary>
    ''' Writes into the caller's array without resizing it, so an array shorter than 32 elements
    ''' throws on the highest index reached. Both binding sources need a current row, because every
    ''' field is read through Current by column name.
    ''' </summary>
    Private Sub PrepareExportOnlineMessung(ByVal Parameter() As ReportParameter)

        Parameter(0) = New ReportParameter("txtKundennummer", KundenBindingSource.Current("Kundennummer").ToString)
        Parameter(1) = New ReportParameter("txtKundenAnrede", KundenBindingSource.Current("Anrede").ToString + " " + KundenBindingSource.Current("Name").ToString)
        Parameter(2) = New ReportParameter("txtKundenAnsprechpartner", KundenBindingSource.Current("Ansprechpartner").ToString)
        Parameter(3) = New ReportParameter("txtKundenStrasse", KundenBindingSource.Current("Strasse").ToString)
        Parameter(4) = New ReportParameter("txtKundenOrt", KundenBindingSource.Current("PLZ").ToString + " " + KundenBindingSource.Current("Ort").ToString)
        Parameter(5) = New ReportParameter("txtKundenTelefon", KundenBindingSource.Current("Telefon").ToString)
        Parameter(6) = New ReportParameter("txtKundenFax", KundenBindingSource.Current("Telefax").ToString)
        Parameter(7) = New ReportParameter("txtKundenMobil", KundenBindingSource.Current("Mobiltelefon").ToString)
        Parameter(8) = New ReportParameter("txtKundenEmail", KundenBindingSource.Current("Email").ToString)

        Parameter(9) = New ReportParameter("txtAnlagennummer", MessorteBindingSource.Current("Anlagennummer").ToString)
        Parameter(10) = New ReportParameter("txtMessortName", MessorteBindingSource.Current("MessortName").ToString)
        Parameter(11) = New ReportParameter("txtMessortAnsprechpartner", MessorteBindingSource.Current("Ansprechpartner").ToString)
        Parameter(12) = New ReportParameter("txtMessortStrasse", MessorteBindingSource.Current("Strasse").ToString)
        Parameter(13) = New ReportParameter("txtMessortOrt", MessorteBindingSource.Current("PLZ").ToString + " " + MessorteBindingSource.Current("Ort").ToString)
        Parameter(14) = New ReportParameter("txtMessortTelefon", MessorteBindingSource.Current("Telefon").ToString)
        Parameter(15) = New ReportParameter("txtMessortFax", MessorteBindingSource.Current("Telefax").ToString)
        Parameter(16) = New ReportParameter("txtMessortMobil", MessorteBindingSource.Current("Mobiltelefon").ToString)
        Parameter(17) = New ReportParameter("txtMessortEmail", MessorteBindingSource.Current("Email").ToString)

        Parameter(18) = New ReportParameter("txtKesselHersteller", MessorteBindingSource.Current("Kessel_Hersteller").ToString)
        Parameter(19) = New ReportParameter("txtKesselTyp", MessorteBindingSource.Current("Kessel_Typ").ToString)
        ' Value and unit are joined with no space between them, so a power of 25 and a unit of kW
        ' give 25kW.
        Parameter(20) = New ReportParameter("txtKesselLeistung", MessorteBindingSource.Current("Kessel_Leistung").ToString + "" + MessorteBindingSource.Current("Kessel_Leistung_Einheit").ToString)
        Parameter(21) = New ReportParameter("txtKesselHerstellungsjahr", MessorteBindingSource.Current("Kessel_Herstellungsjahr").ToString)

        Parameter(22) = New ReportParameter("txtBrennerHersteller", MessorteBindingSource.Current("Brenner_Hersteller").ToString)
        Parameter(23) = New ReportParameter("txtBrennerTyp", MessorteBindingSource.Current("Brenner_Typ").ToString)
        Parameter(24) = New ReportParameter("txtBrennerLeistung", MessorteBindingSource.Current("Brenner_Leistung").ToString + "" + MessorteBindingSource.Current("Brenner_Leistung_Einheit").ToString)
        Parameter(25) = New ReportParameter("txtBrennerHerstellungsjahr", MessorteBindingSource.Current("Brenner_Herstellungsjahr").ToString)

        Parameter(26) = New ReportParameter("txtBrennstoff", MessorteBindingSource.Current("Brennstoff").ToString)
        ' The diagram is passed as a file URI to a bitmap in the startup folder, so that file has
        ' to exist before the report is rendered.
        Parameter(27) = New ReportParameter("imgReportDiagramm", "file:///" + Application.StartupPath + "\Diagramm.bmp")

        ' StartPos starts at -1 so that the first selected cell always satisfies the first test.
        Dim StartPos As Integer = -1
        Dim EndPos As Integer = 0
        ' The grid is walked row by row, then cell by cell. Because of the conditions below, both
        ' positions settle on the first selected row. For example, with rows 2 to 4 selected,
        ' StartPos becomes 2 at row 2, EndPos then becomes 2, and rows 3 and 4 pass neither test.
        For i = 0 To MessungenDataGridView.Rows.Count() - 1
            For u = 0 To MessungenDataGridView.ColumnCount - 1
                If MessungenDataGridView.Rows(i).Cells(u).Selected Then
                    If i > StartPos And StartPos < EndPos Then
                        StartPos = i
                    End If
                    If i > EndPos And StartPos > EndPos Then
                        EndPos = i
                    End If
                End If
            Next
        Next
        ' Keeps the range from being reversed, so the end is never before the start.
        If EndPos < StartPos Then EndPos = StartPos

        Dim Startdatum As DateTime
        Dim Enddatum As DateTime

        ' With no selection, StartPos stays at -1 and both dates fall back to the current time.
        If StartPos < 0 Or EndPos < 0 Then
            Startdatum = System.DateTime.Now()
            Enddatum = System.DateTime.Now()
        Else
            ' Column 3 holds the start and column 4 the end. If parsing fails, TryParse leaves the
            ' variable at its default DateTime value.
            DateTime.TryParse(MessungenDataGridView.Rows(StartPos).Cells(3).Value.ToString, Startdatum)
            DateTime.TryParse(MessungenDataGridView.Rows(EndPos).Cells(4).Value.ToString, Enddatum)
        End If

        Parameter(28) = New ReportParameter("txtReportTitle", My.Resources.Onlinemeasurement)

        ' The remark entered is also saved to the BemerkungsText setting. Cancelling the dialog
        ' sends an empty remark instead.
        If InputDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Parameter(29) = New ReportParameter("txtBemerkungen", InputDialog.txtInput.Text)
            My.Settings.BemerkungsText = InputDialog.txtInput.Text
        Else
            Parameter(29) = New ReportParameter("txtBemerkungen", "")
        End If

        Try
            ' Builds a single sender line from the company settings and skips any that are blank
            ' after trimming. Every non-empty field after the company is prefixed with " * ". For
            ' example, a company "A" and a town "B" give "A * B", and an empty company gives a
            ' line that starts with " * ".
            Dim Logo As String = ""

            If Trim(My.Settings.MyCompany).Length > 0 Then
                Logo = Logo + My.Settings.MyCompany
            End If

            If Trim(My.Settings.MyStreet).Length > 0 Then
                Logo = Logo + " * " + My.Settings.MyStreet
            End If

            If Trim(My.Settings.MyTown).Length > 0 Then
                Logo = Logo + " * " + My.Settings.MyTown
            End If

            If Trim(My.Settings.MyPhone).Length > 0 Then
                Logo = Logo + " * " + My.Settings.MyPhone
            End If

            If Trim(My.Settings.MyFax).Length > 0 Then
                Logo = Logo + " * " + My.Settings.MyFax
            End If

            If Trim(My.Settings.MyMobile).Length > 0 Then
                Logo = Logo + " * " + My.Settings.MyMobile
            End If

            If Trim(My.Settings.MyEmail).Length > 0 Then
                Logo = Logo + " * " + My.Settings.MyEmail
            End If

            If Trim(My.Settings.MyHomepage).Length > 0 Then
                Logo = Logo + " * " + My.Settings.MyHomepage
            End If

            Parameter(30) = New ReportParameter("txtLogo", Logo)

        Catch ex As Exception
            ' If anything fails while the line is being built, the report still gets an empty
            ' sender line rather than an exception.
            Parameter(30) = New ReportParameter("txtLogo", "")
        End Try

        Try
            ' An empty logo path selects the bundled bitmap in the startup folder, named by a
            ' resource string. Otherwise the configured path is used as given.
            If My.Settings.MyLogoPath = "" Then
                Parameter(31) = New ReportParameter("imgLogo", "file:///" + Application.StartupPath + "\" + My.Resources.LogoBmp)
            Else
                Parameter(31) = New ReportParameter("imgLogo", "file:///" + My.Settings.MyLogoPath)
            End If
        Catch ex As Exception
            ' If the first attempt fails, the bundled logo is tried next, and an empty image value
            ' is the last fallback.
            Try
                Parameter(31) = New ReportParameter("imgLogo", "file:///" + Application.StartupPath + "\" + My.Resources.LogoBmp)
            Catch ex2 As Exception
                Parameter(31) = New ReportParameter("imgLogo", "")
            End Try
        End Try

    End Sub

#End Region 'PrepareExportZeitraum

End Class
