Imports System.Xml
Imports System.IO
Imports System.Web.UI

Partial Public Class MDIParent1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Two-character text form of the ApplicationID length. ReadASPinfo zero-pads it so it fills a
    ''' fixed two-character slot in the record stored in arrow.gif, and Load reads it back from
    ''' positions 2 and 3.
    ''' </summary>
    Private LenApplicationID As String
    Private apmode As String
    ''' <summary>
    ''' Validity span parsed from the server reply. ReadASPinfo adds it to the start date to get
    ''' ExpireDate, so both hold values only after that call succeeds.
    ''' </summary>
    Private ValidUntilInt As TimeSpan
    Private ExpireDate As DateTime

    ''' <summary>
    ''' Win32 call that fills the volume serial number through the ByRef argument and returns zero
    ''' on failure. The string buffers are passed with their lengths so the call knows how much it
    ''' may write.
    ''' </summary>
    Private Declare Auto Function GetVolumeInformation Lib "kernel32.dll" (ByVal lpRootPathName As String, ByVal lpVolumeNameBuffer As String, ByVal nVolumeNameSize As Integer, ByRef lpVolumeSerialNumber As Integer, ByRef lpMaximumComponentLength As Integer, ByRef lpFileSystemFlags As Integer, ByVal lpFileSystemNameBuffer As String, ByVal nFileSystemNameSize As Integer) As Integer


    ''' <summary>
    ''' Runs when the main form loads and decides whether the program may keep running. Each failed
    ''' check calls End, which stops the whole process at once, so nothing after it runs.
    ''' </summary>
    Private Sub MDIParent1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The Contents menu and the help button open whatever path is set here.
        HelpProvider1.HelpNamespace = LfPath & "\common\help\HELP.htm"

        ' These run before the checks below, so they happen even when a check then ends the
        ' program.
        LoadStructure()
        ArrayDeclarations()

        Dim Mystring As String = "c:\"
        Dim VolumeName As String = Space(1024)
        Dim FileSystemName As String = Space(1024)
        Dim MaxComponentLength As Integer
        Dim FileSystemFlags As Integer
        Dim STRCommon As String
        Dim sr As StreamReader
        Dim sstring As String
        Dim sDay As String
        Dim sYear As String
        Dim sMonth As String
        Dim Date1 As String
        Dim appyear As Integer


        ' The serial of drive C: lands in HardDiskID. It identifies the machine both in the server
        ' query and in the stored record.
        If GetVolumeInformation(Mystring, VolumeName, Len(VolumeName), HardDiskID, MaxComponentLength, FileSystemFlags, FileSystemName, Len(FileSystemName)) = 0 Then
            MessageBox.Show("Error getting volume information.", "Error Getting Information", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End
        End If


        ' A zero serial is treated like a failed call and ends the program.
        If HardDiskID = 0 Then End

        ' Despite the .gif name, this file holds the text record written below. A missing file
        ' ends the program, while an empty one means no record has been saved yet.
        STRCommon = LfPath & "\common\arrow.gif"

        'Kanei Open to arrow kai valis to date
        If File.Exists(STRCommon) = False Then
            End
        Else

            sr = New StreamReader(STRCommon)
            sstring = sr.ReadToEnd

            ' The reader is closed before any branch below reopens the same path with a
            ' StreamWriter, which overwrites it.
            sr.Close()

            'An den exei kanei inistial date save
            If sstring = "" Then
                ' On the first run the record can only be built from the server reply, so without
                ' a connection the else branch ends the program.
                If IsConnectionAvailable() Then
                    ReadASPinfo()

                    ' In mode "P" the handler returns without writing a record, so the file stays
                    ' empty and the next start takes this branch again.
                    If apmode = "P" Then

                        Exit Sub
                    End If

                    ' Day and Month are integers turned into text. A one-digit value such as 5
                    ' becomes "5" and is padded to "05" below, so every date field is two
                    ' characters.
                    sDay = ExpireDate.Day
                    If ExpireDate < Today Then
                        MessageBox.Show("This version has expired. Please contact DORSANOR." & vbLf & "Application licence: " & ApplicationID)
                        End
                    End If


                    If sDay.Length = 1 Then sDay = "0" + sDay

                    sMonth = ExpireDate.Month
                    If sMonth.Length = 1 Then sMonth = "0" + sMonth


                    appyear = ExpireDate.Year
                    sYear = appyear.ToString
                    ' Keeps the last two digits of the year, so 2031 gives "31". The messages add
                    ' "20" back in front.
                    sYear = Mid(sYear, 3, 2)


                    Using sw As New StreamWriter(STRCommon)
                        With sw
                            ' Record layout: a random digit, the two-character ID length L, a
                            ' digit, the ID, a digit, the day, a digit, the month, two digits, the
                            ' two-digit year, a digit, then the serial. GetRandomNumber(1, 9)
                            ' always gives exactly one character, so each field sits at a fixed
                            ' position that depends only on L, and the else branch reads them back
                            ' at those offsets.
                            .Write(CStr(GetRandomNumber(1, 9)) & LenApplicationID & CStr(GetRandomNumber(1, 9)) & ApplicationID & CStr(GetRandomNumber(1, 9)) & sDay & CStr(GetRandomNumber(1, 9)) & sMonth & CStr(GetRandomNumber(1, 9)) & CStr(GetRandomNumber(1, 9)) & sYear & CStr(GetRandomNumber(1, 9)) & HardDiskID.ToString)
                        End With
                    End Using


                    ' Only these three modes show a message. Any other mode passes silently, with
                    ' the record already written.
                    If apmode = "D" Then
                        If MessageBox.Show("This is a demo version. In " & sDay & "/" & sMonth & "/20" & sYear & " this software will expire. Do you want to register?", "Application mode", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
                            Form9.Show()
                        End If
                    End If

                    If apmode = "R" Then
                        MessageBox.Show("This is a registered version. In " & sDay & "/" & sMonth & "/20" & sYear & " this software will expire", "Application mode")
                    End If

                    If apmode = "A" Then
                        MessageBox.Show("This is an activated version. In " & sDay & "/" & sMonth & "/20" & sYear & " this software will expire", "Application mode")
                    End If

                Else
                    MessageBox.Show("Please connect to the internet")
                    End
                End If

            Else

                'Otan anoigei o arrow file

                LenApplicationID = Mid(sstring, 2, 2)
                Dim AppID As String
                ' Under the layout above the ID starts at position 5. For example, L = 08 puts the
                ' day at 14, the month at 17, the year at 21 and the serial from 24.
                AppID = Mid(sstring, 5, CInt(LenApplicationID))

                sDay = Mid(sstring, LenApplicationID + 6, 2)
                sMonth = Mid(sstring, LenApplicationID + 9, 2)
                sYear = Mid(sstring, LenApplicationID + 13, 2)

                ' At most ten characters of the stored serial are taken.
                Dim harddisk_id As String = Mid(sstring, LenApplicationID + 16, 10)


                Date1 = sDay & "/" & sMonth & "/20" & sYear

                ' This is the exact text produced when the expired branch further down stores "00"
                ' for day, month and year. Once a record is marked that way, every later start
                ' ends here, before any date conversion is tried.
                If Date1 = "00/00/2000" Then
                    MessageBox.Show("This version has expired. Please contact DORSANOR." & vbLf & "Application licence: " & AppID)
                    End
                End If


                'Sugkrinei to harddisk_id tou harddisk me to apothikevmeno
                If InStr(1, HardDiskID.ToString, harddisk_id, CompareMethod.Text) = 0 Then
                    ' The check above passes when the stored serial text is found inside the
                    ' current machine's serial; otherwise the program ends with this message.
                    MessageBox.Show("Please purchase a new demo version")
                    End
                End If


                ' Without a connection the stored date is used as it is and the server is not
                ' asked.
                If IsConnectionAvailable() Then

                    ReadASPinfo()

                    'An exei svistei o arrow file ekane register
                    If apmode = "P" Then

                        Exit Sub
                    End If


                    'allagi trexoumenis imerominias apo initial date sto arrow file
                    If Date1 = CDate(ExpireDate) = False Then
                        ' When the server's expiry differs from the stored one, the server value
                        ' wins and the record is rewritten with it, keeping the stored ID and
                        ' length.
                        Date1 = ExpireDate

                        sDay = ExpireDate.Day

                        If sDay.Length = 1 Then sDay = "0" + sDay

                        sMonth = ExpireDate.Month

                        If sMonth.Length = 1 Then sMonth = "0" + sMonth

                        appyear = ExpireDate.Year
                        sYear = appyear.ToString
                        sYear = Mid(sYear, 3, 2)

                        Using sw_true As New StreamWriter(STRCommon)
                            With sw_true
                                .Write(CStr(GetRandomNumber(1, 9)) & LenApplicationID & CStr(GetRandomNumber(1, 9)) & AppID & CStr(GetRandomNumber(1, 9)) & sDay & CStr(GetRandomNumber(1, 9)) & sMonth & CStr(GetRandomNumber(1, 9)) & CStr(GetRandomNumber(1, 9)) & sYear & CStr(GetRandomNumber(1, 9)) & HardDiskID.ToString)
                            End With
                        End Using

                    End If


                End If

                'An h imerominia einai megaluteri apo th shmerinh mera
                If Date1 > Today Then
                Else

                    ' Reached when the date is today or earlier. The record is rewritten with zero
                    ' date fields, which the "00/00/2000" check above catches on every later
                    ' start.
                    sDay = "00"
                    sMonth = "00"
                    sYear = "00"

                    Using sw_false As New StreamWriter(STRCommon)
                        With sw_false
                            .Write(CStr(GetRandomNumber(1, 9)) & LenApplicationID & CStr(GetRandomNumber(1, 9)) & AppID & CStr(GetRandomNumber(1, 9)) & sDay & CStr(GetRandomNumber(1, 9)) & sMonth & CStr(GetRandomNumber(1, 9)) & CStr(GetRandomNumber(1, 9)) & sYear & CStr(GetRandomNumber(1, 9)) & HardDiskID.ToString)
                        End With
                    End Using
                    MessageBox.Show("This version has expired. Please contact DORSANOR." & vbLf & "Application licence: " & AppID)
                    End
                End If


                ' Once the checks pass, mode "D" asks on every start whether to open the
                ' registration form.
                If apmode = "D" Then

                    If MessageBox.Show("Sign up for free to get unlimited usage of the application. Do you want to register?", "Application 30 days demo mode", MessageBoxButtons.YesNoCancel) = Windows.Forms.DialogResult.Yes Then
                        Form9.Show()
                    End If

                End If

            End If
        End If


    End Sub


    ''' <summary>
    ''' A single shared Random instance, so the many calls made while building one record continue
    ''' one sequence.
    ''' </summary>
    Dim objRandom As New Random
    Public Function GetRandomNumber(Optional ByVal Low As Int32 = 1, Optional ByVal High As Int32 = 100) As Int32
        ' Random.Next excludes its upper bound, hence High + 1, so GetRandomNumber(1, 9) returns a
        ' value from 1 to 9.
        Return objRandom.Next(Low, High + 1)
    End Function


    ''' <summary>
    ''' Asks the server about this machine's serial and fills ApplicationID, LenApplicationID,
    ''' apmode, ValidUntilInt and ExpireDate for Load to use.
    ''' </summary>
    Private Sub ReadASPinfo()
        Dim XMLDoc As New XmlDocument
        ' With no resolver, DTDs and external entities in the reply are not fetched while parsing.
        XMLDoc.XmlResolver = Nothing
        Try
            ' If the download fails, the message is shown and the method goes on with an empty
            ' document. The lookup below then finds no node, and the second handler ends the
            ' program.
            XMLDoc.Load("http://www.dorsanor.example/applications/check.asp?hdid=" & HardDiskID.ToString)
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try

        Dim nodelist As XmlNode
        Dim el As XmlNode
        Dim langid As String
        Dim startdate As DateTime
        Dim validuntil As String
        Dim versionID As String


        'An xalasei tin arrow.gif
        Try
            ' The XPath picks the application element whose hdid child equals the serial. If none
            ' matches, nodelist is Nothing and the next line throws into the handler below.
            nodelist = XMLDoc.SelectSingleNode("//application[hdid = " & HardDiskID.ToString & "]")

            el = nodelist.SelectSingleNode("apid")
            ApplicationID = el.InnerText.ToString

            LenApplicationID = ApplicationID.Length.ToString

            ' Pads lengths below 10 to two characters, so 8 becomes "08", matching the
            ' two-character slot in the record.
            If CDbl(LenApplicationID) < 10 Then LenApplicationID = "0" & LenApplicationID

            el = nodelist.SelectSingleNode("langid")
            langid = el.InnerText.ToString

            el = nodelist.SelectSingleNode("versionid")
            versionID = el.InnerText.ToString

            el = nodelist.SelectSingleNode("apmode")
            apmode = el.InnerText.ToString

            el = nodelist.SelectSingleNode("startdate")
            ' The element text is converted to a DateTime implicitly. Text that cannot be
            ' converted throws into the handler below.
            startdate = el.InnerText
            el = nodelist.SelectSingleNode("validuntil")
            validuntil = el.InnerText.ToString
            ' TimeSpan.Parse accepts forms such as "30" or "30.00:00:00", both meaning thirty
            ' days. ExpireDate is the start date plus that span.
            ValidUntilInt = TimeSpan.Parse(validuntil)

            ExpireDate = startdate.Add(ValidUntilInt)

        Catch ex As Exception
            MessageBox.Show(ex.ToString)
            End
        End Try

    End Sub

    ''' <summary>
    ''' Builds a small HTML fragment in memory and returns it as a string: a heading followed by a
    ''' div holding a two-row table.
    ''' </summary>
    Function WriteHTML() As String
        Dim stringWriter As New StringWriter
        Using writer As New HtmlTextWriter(stringWriter)
            ' WriteBeginTag writes only "<h1" without its closing bracket, which is why
            ' TagRightChar is written next.
            writer.WriteBeginTag("h1")
            writer.Write(HtmlTextWriter.TagRightChar)
            writer.Write("Dear Customer, here is Montly Report of προϊοντα")
            writer.WriteEndTag("h1")


            ' Attributes added with AddAttribute or AddStyleAttribute apply to the next
            ' RenderBeginTag and are then cleared.
            writer.AddAttribute(HtmlTextWriterAttribute.Id, "Info_Table")
            writer.AddAttribute(HtmlTextWriterAttribute.Style, "display")
            writer.RenderBeginTag(HtmlTextWriterTag.Div)

            writer.AddAttribute(HtmlTextWriterAttribute.Class, "ta")
            writer.RenderBeginTag(HtmlTextWriterTag.Table)

            writer.AddStyleAttribute(HtmlTextWriterStyle.FontWeight, "bold")
            writer.AddStyleAttribute(HtmlTextWriterStyle.FontFamily, "verdana")
            writer.AddStyleAttribute(HtmlTextWriterStyle.FontSize, "14pt")
            writer.RenderBeginTag(HtmlTextWriterTag.Tr)

            writer.RenderBeginTag(HtmlTextWriterTag.Td)
            writer.Write("Name: ")
            writer.RenderEndTag()

            writer.RenderBeginTag(HtmlTextWriterTag.Td)
            writer.Write("Freddie")
            writer.RenderEndTag()

            ' Each RenderEndTag closes the most recently opened tag, so the ends must match the
            ' begins in reverse order. This one ends the first row.
            writer.RenderEndTag()


            writer.RenderBeginTag(HtmlTextWriterTag.Tr)

            writer.RenderBeginTag(HtmlTextWriterTag.Td)
            writer.Write("Name: ")
            writer.RenderEndTag()

            writer.RenderBeginTag(HtmlTextWriterTag.Td)
            writer.Write("Jason")
            writer.RenderEndTag()

            writer.RenderEndTag()

            ' These last two close the table and then the div.
            writer.RenderEndTag()

            writer.RenderEndTag()

            writer.Close()
        End Using
        ' The StringWriter is read only after the HtmlTextWriter is closed, when all written text
        ' has reached it.
        Return stringWriter.ToString
    End Function

#Region "PDF Creator"

    ''' <summary>
    ''' Shared by the PDF handlers and every page routine. Its page count, mvarPages, is reset after
    ''' each export.
    ''' </summary>
    Dim clPDF As New clsPDFCreator

    ''' <summary>
    ''' Follows the same sequence as ExportPDFToolStripMenuItem_Click: set up the page, load fonts,
    ''' add pages in order, define the Footers object, then close the file. Cancelling the dialog
    ''' writes nothing.
    ''' </summary>
    Private Sub PrintToolItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripButton.Click, PrintToolStripMenuItem.Click
        Dim oSaveFileDialog As New SaveFileDialog

        oSaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        oSaveFileDialog.Filter = "PDF Files (*.pdf)|*.pdf"

        Dim sFile As String

        If oSaveFileDialog.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            sFile = oSaveFileDialog.FileName
            With clPDF
                .Title = "DORSANOR IEC 62305-2:2010"
                .ScaleMode = clsPDFCreator.pdfScaleMode.pdfMillimeter
                .PaperSize = clsPDFCreator.pdfPaperSize.pdfA4
                .Margin = 0
                .Orientation = clsPDFCreator.pdfPageOrientation.pdfPortrait
                ' Page format is set before the file is initialised, and fonts are loaded before
                ' any page draws with them.
                .InitPDFFile(sFile)
                .LoadFont("Fnt1", "Times New Roman", clsPDFCreator.pdfFontStyle.pdfNormal)
                If Language = False Then
                    .LoadFont("Fnt2", "Arial", clsPDFCreator.pdfFontStyle.pdfNormal)
                    .LoadFont("Fnt3", "Arial", clsPDFCreator.pdfFontStyle.pdfBold)
                Else
                    .LoadFont("Fnt2", "Arial", clsPDFCreator.pdfFontStyle.pdfNormal)
                    .LoadFont("Fnt3", "Arial", clsPDFCreator.pdfFontStyle.pdfBold)

                End If

                .LoadFont("Fnt4", "Arial", clsPDFCreator.pdfFontStyle.pdfNormal)
                .LoadFont("Fnt5", "Arial", clsPDFCreator.pdfFontStyle.pdfBold)


                ' Call order fixes the page order in the file and the numbers PDFFooter prints.
                Page0()
                Page1()
                Page2()
                Page3()
                Page4()
                Page5()
                Page6()
                Page7()
                Page8()
                Page9()
                Page10()
                AnnexPage1()
                AnnexPage2()
                AnnexPage3()
                AnnexPage4()
                AnnexPage5()
                AnnexPage6()
                AnnexPage7()


                ' This object is built only after the last page, when mvarPages holds the full
                ' count, so the "of" total is complete. The not-first-page type keeps it off the
                ' cover.
                .StartObject("Footers", clsPDFCreator.pdfObjectType.pdfNotFirstPage)
                .DrawText(200, 15, "of " & Trim$(.mvarPages - 1), "Fnt4", 10, clsPDFCreator.pdfTextAlign.pdfAlignRight, 0)
                .EndObject()
                .ClosePDFFile()
            End With

            ' Without this reset, a second export would keep counting on from the first.
            clPDF.mvarPages = 0

        End If

    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click, PrintPreviewToolStripButton.Click
        Try

            ' The preview renders through PrintDocument1, whose BeginPrint handler sets PageNumber
            ' back to 0, so each preview starts at the cover page.
            PrintPreviewDialog1.Document = PrintDocument1

            PrintPreviewDialog1.ShowDialog()

        Catch ex As Exception
            ' Any exception from the preview is shown as a message instead of ending the program.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub PrintSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSetupToolStripMenuItem.Click

        PageSetupDialog1.Document = PrintDocument1

        ' The dialog opens showing the document's current default page settings.
        PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings

        If PageSetupDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' Only on OK do the dialog's settings become the defaults that PrintPage reads for
            ' size, margins and orientation.
            PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings

        End If

    End Sub

#End Region

End Class
