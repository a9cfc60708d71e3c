''' <summary>
''' Holds application-wide state and small helpers shared across forms: company contact data,
''' technician, measuring-device name and COM port, measurement type and import path live in public
''' fields. LoadGlobalVars fills these fields from My.Settings and SaveGlobalVars writes them back,
''' so other code should read them after a load and call the save for edits to reach the settings.
''' The remaining functions format a file's date, check dotted IPv4 text, insert text at a Word
''' bookmark through late-bound automation, and turn stored measurement values into display text.
''' </summary>
Module GlobalModule
    Public Const ShowIDColumns = True
    Public Const TrennzeichenCSV = ","
    Public dtLetzteSicherung As Date
    Public dtMessungStart As Date
    Public Rnd As Random
    Public ports() As String

    Public Company As String
    Public Street As String
    Public Town As String
    Public Phone As String
    Public Fax As String
    Public Mobile As String
    Public Email As String
    Public Homepage As String
    Public LogoPath As String
    Public Techniker As String
    Public MessgeraetName As String
    Public MessgeraetCOM As String
    Public Messungstyp As Integer
    Public ImportMessungPath As String
    ''' <summary>
    ''' Takes the file's last-write time from FileDateTime and formats it with the current culture's
    ''' full weekday and month names and a 24-hour clock, giving weekday, day number, month name,
    ''' four-digit year, then HH:mm:ss.
    ''' </summary>
    Public Function DateOfFile2Text(ByVal sfilename As String) As String
        Dim d As Date
        d = FileDateTime(sfilename)
        DateOfFile2Text = Format(d, "dddd, d. MMMM yyyy HH:mm:ss")
    End Function

    Public Function IsValidAddress(ByVal Address As String) As Boolean
        ' Check the Address
        'Counting "."
        If (Address.Length - Address.Replace(".", "").Length) <> 3 Then
            Return False
        End If
        ' Go thru each segment
        For Each Quad As String In Address.Split(".")
            Dim Blah As Byte
            ' If it cannot parse to byte
            If Not Byte.TryParse(Quad, Blah) Then
                Return False
            End If
        Next
        Return True
    End Function
    ''' <summary>
    ''' Copies the stored settings into the public fields and always returns True.
    ''' </summary>
    Public Function LoadGlobalVars() As Boolean
        Company = My.Settings.MyCompany
        Street = My.Settings.MyStreet
        Town = My.Settings.MyTown
        Phone = My.Settings.MyPhone
        Fax = My.Settings.MyFax
        Mobile = My.Settings.MyMobile
        Email = My.Settings.MyEmail
        Homepage = My.Settings.MyHomepage
        LogoPath = My.Settings.MyLogoPath
        Techniker = My.Settings.MyTechniker
        Messungstyp = My.Settings.Messungstyp
        ImportMessungPath = My.Settings.ImportMPath
        MessgeraetCOM = My.Settings.MessgeraetCOM
        MessgeraetName = My.Settings.Messgeraet
        Return True
    End Function

    ''' <summary>
    ''' Writes the fields back into My.Settings in memory and always returns True; nothing here
    ''' calls My.Settings.Save.
    ''' </summary>
    Public Function SaveGlobalVars() As Boolean
        My.Settings.MyCompany = Company
        My.Settings.MyStreet = Street
        My.Settings.MyTown = Town
        My.Settings.MyPhone = Phone
        My.Settings.MyFax = Fax
        My.Settings.MyMobile = Mobile
        My.Settings.MyEmail = Email
        My.Settings.MyHomepage = Homepage
        My.Settings.MyLogoPath = LogoPath
        My.Settings.MyTechniker = Techniker
        My.Settings.Messungstyp = Messungstyp
        My.Settings.ImportMPath = ImportMessungPath
        My.Settings.Messgeraet = MessgeraetName
        My.Settings.MessgeraetCOM = MessgeraetCOM
        Return True
    End Function
    ''' <summary>
    ''' Starts a visible Word instance through late binding, opens aFilename read-only, and inserts
    ''' Bookmark_Value right after the named bookmark's range when that bookmark exists; otherwise
    ''' the document opens unchanged. Any COM or file error is shown in a message box and makes the
    ''' result False.
    ''' </summary>
    Public Function dok(ByVal aFilename As String, ByVal Bookmarkname As String, ByVal Bookmark_Value As String) As Boolean
        Dim Doc, Sel, Newdoc As Object
        Dim bret As Boolean
        bret = True
        Try
            Newdoc = CreateObject("Word.Application")
            Newdoc.WindowState = 1 'wdWindowStateMaximize
            Newdoc.Visible = True
            Newdoc.Documents.Open(aFilename, , True)
            Doc = Newdoc.ActiveDocument()
            If Doc.Bookmarks.Exists(Bookmarkname) Then
                Sel = Doc.Bookmarks.Item(Bookmarkname).Range
                Sel.InsertAfter(Bookmark_Value)
            End If
        Catch ex As Exception
            bret = False
            MessageBox.Show(ex.Message)
        End Try
        ' Releases only this reference; the Word window and the unsaved document stay open for the
        ' user.
        Newdoc = Nothing
        Return bret
    End Function

    ''' <summary>
    ''' Dreiteilige Rußzahl in einen String umwandeln
    ''' </summary>
    ''' <param name="s1">Stelle 1</param>
    ''' <param name="s2">Stelle 2</param>
    ''' <param name="s3">Stelle 3</param>
    ''' <returns>String</returns>
    Public Function RussZahlToString(ByVal s1 As String, ByVal s2 As String, ByVal s3 As String) As String
        ' VB's = treats Nothing as equal to "", so missing parts also become "-": ("1", "", "3")
        ' gives "1/-/3".
        If s1 = "" Then s1 = "-"
        If s2 = "" Then s2 = "-"
        If s3 = "" Then s3 = "-"
        Return s1 & "/" & s2 & "/" & s3
    End Function

    ''' <summary>
    ''' Auswertewert für Ölderivate in Text umwandeln
    ''' </summary>
    ''' <param name="s1">Wert</param>
    ''' <returns>Text</returns>
    Public Function OilDerivateToString(ByVal s1 As String) As String
        Dim txt As String = ""
        ' Only the exact strings "0" and "1" map to resource texts; any other input, such as "" or
        ' " 1", returns an empty string.
        If s1 = "0" Then txt = My.Resources.OilDerivateNo
        If s1 = "1" Then txt = My.Resources.OilDerivateYes
        Return txt
    End Function

End Module
