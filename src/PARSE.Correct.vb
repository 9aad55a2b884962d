Imports System.Runtime.InteropServices
Imports System.IO
Imports System.Text
Partial Public Class PARSE
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cleans the loaded address list when the user asks for it. Each entry from a .xlsx workbook
    ''' (column A of the first sheet) or from a .txt file (one entry per line) is tested against a
    ''' chain of rules. Every failed rule sets AddOkW to False and nothing sets it back to True
    ''' until the entry has been placed, so the order of the rules does not matter. Kept entries go
    ''' to List1, rejected ones to List3, and the lines of the exclusion file to List2.
    ''' </summary>
    Private Sub ButtonCorrect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCorrect.Click

        ' List1 holds the entries shown before cleaning and later the kept entries, so an empty
        ' List1 is what stops a run.
        If List1.Items.Count = 0 Then
            MsgBox("You must first select a file before you can correct a file.")
        End If

        If List1.Items.Count = 0 Then

        Else
            PictureBox1.Visible = True
            Dim AppFolder As String
            AppFolder = My.Application.Info.DirectoryPath

            ' All three lists are emptied before the run, so List1 is refilled only with kept
            ' entries and the counts shown at the end cover this run alone.
            List1.Items.Clear()
            List2.Items.Clear()
            List3.Items.Clear()
            FileClose(1)
            ProgressBar1.Value = 0
            ProgressBar1.Visible = True

            ExecutionTimeCounterLabel.Visible = True
            ExecutionTimeLabel.Visible = True

            ' The start time is shown now and replaced by the elapsed time when the run ends.
            starttime = Date.Now
            ExecutionTimeCounterLabel.Text = starttime.ToString


            Dim Position As Integer

            ' Entries longer than the track bar value are rejected unless they carry one of the
            ' exempt prefixes tested below.
            MaxLength = TrackBar1.Value
            AmpCount = 0

            Temp1 = 1
            Current1 = OpenFileDialog1.FileName
            If Temp1 = 1 Then
                AddOkW = True
                FileClose(1)
                ' The exclusion file must sit in the application folder as EXCLLIST.TXT; FileOpen
                ' throws if it is missing.
                Current2 = AppFolder & "\" & "EXCLLIST.TXT"
                FileOpen(2, Current2, OpenMode.Input)
                ' This pass only fills List2 for display and counting, and it leaves file 2 at its
                ' end. The check of each entry against the file reads file 2 again and reopens it
                ' after every entry.
                Do While Not EOF(2)
                    TextLine1 = LineInput(2)
                    List2.Items.Add(TextLine1)
                    I = I + 1
                Loop

                ' This extension test and the .txt test below upper-case both sides. A file that
                ' matches neither test is not read, and the run ends with empty lists.
                If Strings.UCase(Strings.Right(Current1, 5)) = Strings.UCase(".xlsx") Then

                    Dim xlApp As Object
                    Dim xlWorkBook As Object
                    Dim xlWorkSheet As Object
                    ' Late-bound COM automation, so Excel must be installed. Every member call on
                    ' these objects is resolved at run time.
                    xlApp = CreateObject("Excel.Application")
                    xlWorkBook = xlApp.Workbooks.Open(Current1)
                    xlWorkSheet = xlWorkBook.Worksheets(1)
                    Dim iRowCount As Integer = 1
                    ' strCell starts as a cell address only so the While condition holds on entry.
                    ' Inside the loop it holds the cell text, so the loop also stops after an
                    ' empty string is read.
                    Dim strCell As String = "A" & System.Convert.ToString(iRowCount)
                    Do While strCell <> ""
                        ' Reads row iRowCount + 1, so the first cell read is A2 and row 1 is never
                        ' read.
                        strCell = "A" & System.Convert.ToString(iRowCount + 1)
                        ' An empty cell returns no value, so the ToString call below fails. The
                        ' jump to label 100 is the normal way this loop ends. Any other error in
                        ' the loop also lands there and ends the read.
                        On Error GoTo 100
                        Dim xlCell As Object = xlWorkSheet.Range(strCell)
                        strCell = xlCell.Value.ToString
                        TextLine1 = strCell

                        CHAR1 = Strings.Left(TextLine1, 1)
                        LineLen = Strings.Len(TextLine1)
                        AddOkW = True
                        Flag1 = False
                        Position = 1
                        ' Flag1 only records whether an '@' appears at all. The number of '@'
                        ' signs is counted later.
                        Do While Position < LineLen + 1
                            If Strings.Mid(TextLine1, Position, 1) = "@" Then
                                Flag1 = True
                            End If
                            Position = Position + 1
                        Loop


                        If Flag1 = False Then
                            AddOkW = False
                        End If

                        ' The guard keeps LineLen - 4 at 1 or more, because Mid throws for a start
                        ' position below 1.
                        If LineLen > 4 Then

                            If Strings.Mid(TextLine1, LineLen - 1, 1) <> "." And Strings.Mid(TextLine1, LineLen - 2, 1) <> "." And Strings.Mid(TextLine1, LineLen - 3, 1) <> "." And Strings.Mid(TextLine1, LineLen - 4, 1) <> "." Or Strings.Right(TextLine1, 1) = "." Or Strings.Right(TextLine1, 1) = "@" Then
                                AddOkW = False
                            End If
                        End If

                        If Strings.Len(TextLine1) < 5 Then
                            AddOkW = False
                        End If


                        ' Entries starting with YouE, ThisT or YouCh (any case) are not rejected
                        ' for length here. They still face every other rule.
                        If Strings.Len(TextLine1) > MaxLength And Strings.UCase(Strings.Left(TextLine1, 4)) <> Strings.UCase("YouE") And Strings.UCase(Strings.Left(TextLine1, 5)) <> Strings.UCase("ThisT") And Strings.UCase(Strings.Left(TextLine1, 5)) <> Strings.UCase("YouCh") Then
                            AddOkW = False
                        End If
                        If Strings.UCase(Strings.Right(TextLine1, 1)) = Strings.UCase("@") Then
                            AddOkW = False
                        End If
                        ' Tests the last character only, so any entry ending in a digit is
                        ' rejected.
                        If IsNumeric(Strings.Right(TextLine1, 1)) Then
                            AddOkW = False
                        End If
                        ' The block list below runs only for entries up to MaxLength long. An
                        ' exempt long entry skips all of it.
                        If Strings.Len(TextLine1) <= MaxLength Then
                            ' Case-insensitive prefix tests: "abuse..." and anything starting with
                            ' "20" are rejected.
                            If Strings.UCase(Strings.Left(TextLine1, 5)) = Strings.UCase("abuse") Or Strings.UCase(Strings.Left(TextLine1, 2)) = Strings.UCase("20") Then
                                AddOkW = False
                            End If

                            ' String.Contains is case-sensitive, so a lowercase pattern catches only
                            ' that casing. A pattern written with capitals, such as "google.Com", is
                            ' compared upper-cased on both sides and catches any casing.
                            If TextLine1.Contains("@noaa.gov") Or TextLine1.Contains("subscribe") Then
                                AddOkW = False
                            End If

                            If TextLine1.Contains("noreply") Or TextLine1.Contains("@1and1.com") Then
                                AddOkW = False
                            End If

                            If TextLine1.Contains("@bestbuy.com") Or Strings.UCase(TextLine1).Contains(Strings.UCase("@CompTIA.org")) Then
                                AddOkW = False
                            End If

                            If TextLine1.Contains("craigslist.org") Or TextLine1.Contains("dice.com") Then
                                AddOkW = False
                            End If

                            If TextLine1.Contains("dictionary.com") Or TextLine1.Contains("@examiner.com") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("godaddy.com") Or Strings.UCase(TextLine1).Contains(Strings.UCase("@HostGator.com")) Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("spam") Or TextLine1.Contains("police") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("sheriff") Or Strings.UCase(TextLine1).Contains(Strings.UCase("google.Com")) Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("kinkos.Com")) Or Strings.UCase(TextLine1).Contains(Strings.UCase("fedex.Com")) Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("@installer.Com")) Or TextLine1.Contains("lunarpages.com") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("microsoft.Com")) Or TextLine1.Contains("@pearson.com") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("php.net") Or Strings.UCase(TextLine1).Contains(Strings.UCase("rht.Com")) Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("statefarm.Com")) Or Strings.UCase(TextLine1).Contains(Strings.UCase("target.Com")) Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("techtarget.com") Or Strings.UCase(TextLine1).Contains(Strings.UCase("TheUPSStore.Com")) Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("staples.Com")) Or Strings.UCase(TextLine1).Contains(Strings.UCase("ups.Com")) Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("wallmart.Com")) Or Strings.UCase(TextLine1).Contains(Strings.UCase("youtube.Com")) Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("ventura.org") Or Strings.UCase(TextLine1).Contains(Strings.UCase("Zend.Com")) Then
                                AddOkW = False
                            End If

                            ' Tests the start of the entry, not its ending.
                            If Strings.UCase(Strings.Left(TextLine1, 3)) = Strings.UCase(".tk") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase(".") Then
                                AddOkW = False
                            End If
                            ' Leading digits 3 to 9 and 0 are rejected. Leading 1 and 2 are
                            ' allowed here, but a leading "20" was already rejected above.
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("3") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("4") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("5") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("6") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("7") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("8") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("9") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("0") Then
                                AddOkW = False
                            End If

                            ' Both casings are listed because Contains does not ignore case. Other
                            ' casings, such as "ABUSE", are not caught.
                            If TextLine1.Contains("youcancanceltheseemails@") Or TextLine1.Contains("_@_") Or TextLine1.Contains("findmorejobs@") Or TextLine1.Contains("fbi.gov") Or TextLine1.Contains("abuse") Or TextLine1.Contains("Abuse") Or TextLine1.Contains("@DMV") Or TextLine1.Contains("@dmv") Or TextLine1.Contains("police") Or TextLine1.Contains("Police") Or TextLine1.Contains("sheriff") Or TextLine1.Contains("Sheriff") Then
                                AddOkW = False
                            End If

                            If TextLine1.Contains("forimmediateconsiderationondice.com") Or TextLine1.Contains("@php.net") Or TextLine1.Contains("@discountasp.net") Then
                                AddOkW = False
                            End If

                            If TextLine1.Contains("example.com") Or TextLine1.Contains("domain.com") Or TextLine1.Contains("somedomain.com") Then
                                AddOkW = False
                            End If

                            If TextLine1.Contains("www.") Or TextLine1.Contains("WWW.") Then
                                AddOkW = False
                            End If

                            ' The .edu, .gov and .us endings are rejected only when their check
                            ' boxes are ticked. These comparisons ignore case.
                            If Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".edu") And CheckBoxEdu.Checked = True Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".gov") And CheckBoxGov.Checked = True Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".us") And CheckBoxUs.Checked = True Then
                                AddOkW = False
                            End If

                            If CheckBoxInternational.Checked = True Then
                                If Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ac") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ad") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ae") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".af") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ag") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ai") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".al") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".am") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".an") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ao") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".aq") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ar") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".as") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".at") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".au") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".be") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".br") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ca") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ch") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".de") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".dk") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".eg") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".es") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".eu") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".fj") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".fi") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".fr") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ge") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".gh") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".gr") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".hr") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".hu") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ht") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ie") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".in") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".it") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".jp") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".jo") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".md") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".mx") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ni") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".nl") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".no") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".nz") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ps") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".pk") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".pl") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ph") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".pl") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ro") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ru") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".sa") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".sb") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".sc") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".sd") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".se") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".si") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".su") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".sv") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".th") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".tr") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ua") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ug") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".uk") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ve") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".vn") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".za") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".zm") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".zr") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".zw") Then
                                    AddOkW = False
                                End If
                            End If


                            ' Rejects entries that end like a file or page name, or end in '!'.
                            If Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".bmp") Or Strings.UCase(Strings.Right(TextLine1, 1)) = Strings.UCase("!") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".gif") Or Strings.UCase(Strings.Right(TextLine1, 5)) = Strings.UCase(".jpeg") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".jpg") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".htm") Or Strings.UCase(Strings.Right(TextLine1, 5)) = Strings.UCase(".html") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".mp3") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".mp4") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".pdf") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".php") Or Strings.UCase(Strings.Right(TextLine1, 5)) = Strings.UCase(".aspx") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".png") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".xls") Then
                                AddOkW = False
                            End If

                            ' CHAR1 was taken from the untrimmed entry, so a leading space hides a
                            ' leading '@' or '.' from this test.
                            If CHAR1 = "@" Or CHAR1 = "." Then
                                AddOkW = False
                            End If
                        End If


                        Position = 1
                        ' The Contains tests do not depend on Position, so repeating them for every
                        ' character gives the same result as one pass. The loop matters only for
                        ' counting '@' signs.
                        Do While Position < LineLen + 1
                            If TextLine1.Contains("#") Or TextLine1.Contains("$") Or TextLine1.Contains("%") Or TextLine1.Contains("^") Or TextLine1.Contains("*") Or TextLine1.Contains(":") Or TextLine1.Contains(";") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("'") Or TextLine1.Contains("{") Or TextLine1.Contains("}") Or TextLine1.Contains("[") Or TextLine1.Contains("]") Or TextLine1.Contains("<") Or TextLine1.Contains(">") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("?") Or TextLine1.Contains("/") Or TextLine1.Contains("}") Or TextLine1.Contains(",") Or TextLine1.Contains("?") Then
                                AddOkW = False
                            End If
                            If Strings.Mid(TextLine1, Position, 1) = "@" Then
                                AmpCount = AmpCount + 1
                                ' More than one '@' rejects the entry. AmpCount is reset after the
                                ' loop, so the count never carries over to the next entry.
                                If AmpCount > 1 Then
                                    AddOkW = False
                                End If
                            End If
                            Position = Position + 1
                        Loop
                        AmpCount = 0


                        ' Whole-line equality with an exclusion line rejects the entry.
                        ' Surrounding spaces are not trimmed before comparing.
                        Do While Not EOF(2)
                            TextLine2 = LineInput(2)
                            If TextLine1 = TextLine2 Then
                                AddOkW = False
                            Else

                            End If
                        Loop
                        ' Closing and reopening file 2 rewinds it, so the next entry is compared
                        ' from the first exclusion line.
                        FileClose(2)
                        FileOpen(2, Current2, OpenMode.Input)

                        ' An entry that passes but equals the previously kept entry goes to
                        ' neither list. Only back-to-back repeats are caught this way. LastStringW
                        ' is not reset in this method, so the last kept entry of a previous run
                        ' also counts.
                        If AddOkW = True And LastStringW <> TextLine1 Then
                            ' The value climbs by one per kept entry and wraps to 0 at 500, so the
                            ' bar cycles as an activity sign rather than showing real progress.
                            If ProgressBar1.Value < ProgressBar1.Maximum Then
                                ProgressBar1.Value = ProgressBar1.Value + 1
                                If ProgressBar1.Value = ProgressBar1.Maximum Then
                                    ProgressBar1.Value = 0
                                End If
                            End If
                            ' The kept copy is trimmed, but LastStringW and every test above used
                            ' the untrimmed text.
                            List1.Items.Add(Trim(TextLine1))
                            LastStringW = TextLine1
                        End If

                        If AddOkW = False Then
                            List3.Items.Add(TextLine1)
                        End If
                        AddOkW = True

                        iRowCount = iRowCount + 1
                    Loop
100:                xlApp.DisplayAlerts = False
                    xlApp.Quit()

                End If

                ' Case-insensitive ending test, so ".TXT" is accepted too.
                If Strings.UCase(Strings.Right(Current1, 4)) = Strings.UCase(".txt") Then

                    ' File 2 is closed before reopening so the same file number can be reused
                    ' without error, and the exclusion check starts at the top.
                    FileClose(2)
                    FileOpen(1, Current1, OpenMode.Input)
                    FileOpen(2, Current2, OpenMode.Input)

                    Do While Not EOF(1)
                        TextLine1 = LineInput(1)

                        CHAR1 = Strings.Left(TextLine1, 1)
                        LineLen = Strings.Len(TextLine1)
                        AddOkW = True
                        Flag1 = False

                        For I = 1 To LineLen
                            If Strings.Mid(TextLine1, CInt(I), 1) = "@" Then
                                Flag1 = True
                            End If


                        Next I

                        If Flag1 = False Then
                            AddOkW = False
                        End If

                        If LineLen > 4 Then

                            ' Same ending rule as the workbook path: one of the 2nd to 5th
                            ' characters from the end must be a dot.
                            If Strings.Mid(TextLine1, LineLen - 1, 1) <> "." And Strings.Mid(TextLine1, LineLen - 2, 1) <> "." And Strings.Mid(TextLine1, LineLen - 3, 1) <> "." And Strings.Mid(TextLine1, LineLen - 4, 1) <> "." Or Strings.Right(TextLine1, 1) = "." Or Strings.Right(TextLine1, 1) = "@" Then
                                AddOkW = False
                            End If
                        End If

                        If Strings.Len(TextLine1) < 5 Then
                            AddOkW = False
                        End If

                        If Strings.Len(TextLine1) > MaxLength And Strings.UCase(Strings.Left(TextLine1, 4)) <> Strings.UCase("YouE") And Strings.UCase(Strings.Left(TextLine1, 5)) <> Strings.UCase("ThisT") And Strings.UCase(Strings.Left(TextLine1, 5)) <> Strings.UCase("YouCh") Then
                            AddOkW = False
                        End If
                        If Strings.UCase(Strings.Right(TextLine1, 1)) = Strings.UCase("@") Then
                            AddOkW = False
                        End If
                        If IsNumeric(Strings.Right(TextLine1, 1)) Then
                            AddOkW = False
                        End If

                        ' As in the workbook path, the block list runs only for entries up to
                        ' MaxLength long.
                        If Strings.Len(TextLine1) <= MaxLength Then
                            If Strings.UCase(Strings.Left(TextLine1, 5)) = Strings.UCase("abuse") Or Strings.UCase(Strings.Left(TextLine1, 2)) = Strings.UCase("20") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("@noaa.gov") Or TextLine1.Contains("subscribe") Then
                                AddOkW = False
                            End If

                            If TextLine1.Contains("noreply") Or TextLine1.Contains("@1and1.com") Then
                                AddOkW = False
                            End If

                            ' The casings here differ from the workbook path ("@BestBuy.com"
                            ' against "@bestbuy.com"): this path catches any casing of it, the
                            ' workbook path only the lowercase one.
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("@BestBuy.com")) Or Strings.UCase(TextLine1).Contains(Strings.UCase("@CompTIA.org")) Then
                                AddOkW = False
                            End If

                            If TextLine1.Contains("craigslist.org") Or TextLine1.Contains("dice.com") Then
                                AddOkW = False
                            End If

                            If TextLine1.Contains("dictionary.com") Or TextLine1.Contains("@examiner.com") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("godaddy.com") Or Strings.UCase(TextLine1).Contains(Strings.UCase("@HostGator.com")) Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("spam") Or TextLine1.Contains("police") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("sheriff") Or Strings.UCase(TextLine1).Contains(Strings.UCase("google.Com")) Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("kinkos.Com")) Or Strings.UCase(TextLine1).Contains(Strings.UCase("fedex.Com")) Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("@installer.Com")) Or Strings.UCase(TextLine1).Contains(Strings.UCase("LunarPages.Com")) Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("Microsoft.Com")) Or TextLine1.Contains("@pearson.com") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("php.net") Or Strings.UCase(TextLine1).Contains(Strings.UCase("rht.Com")) Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("StateFarm.Com")) Or Strings.UCase(TextLine1).Contains(Strings.UCase("Target.Com")) Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("techtarget.com") Or Strings.UCase(TextLine1).Contains(Strings.UCase("TheUPSStore.Com")) Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("Staples.Com")) Or Strings.UCase(TextLine1).Contains(Strings.UCase("UPS.Com")) Then
                                AddOkW = False
                            End If
                            If Strings.UCase(TextLine1).Contains(Strings.UCase("WallMart.Com")) Or Strings.UCase(TextLine1).Contains(Strings.UCase("YouTube.Com")) Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("ventura.org") Or Strings.UCase(TextLine1).Contains(Strings.UCase("Zend.Com")) Then
                                AddOkW = False
                            End If
                            ' These adjacency tests ("@.", ".@", ",@", "@@", "..", "@www") appear
                            ' only in the text-file path. Workbook entries are not checked for
                            ' them.
                            If TextLine1.Contains("@.") Or TextLine1.Contains(".@") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains(",@") Or TextLine1.Contains("@.") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("@@") Or TextLine1.Contains("..") Or TextLine1.Contains("@www") Then
                                AddOkW = False
                            End If

                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase(".") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("3") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("4") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("5") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("6") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("7") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("8") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("9") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Left(TextLine1, 1)) = Strings.UCase("0") Then
                                AddOkW = False
                            End If


                            If TextLine1.Contains("youcancanceltheseemails@") Or TextLine1.Contains("_@_") Or TextLine1.Contains("findmorejobs@") Or TextLine1.Contains("fbi.gov") Or TextLine1.Contains("abuse") Or TextLine1.Contains("Abuse") Or TextLine1.Contains("@DMV") Or TextLine1.Contains("@dmv") Or TextLine1.Contains("police") Or TextLine1.Contains("Police") Or TextLine1.Contains("sheriff") Or TextLine1.Contains("Sheriff") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("forimmediateconsiderationondice.com") Or TextLine1.Contains("@php.net") Or TextLine1.Contains("@discountasp.net") Then
                                AddOkW = False
                            End If
                            If TextLine1.Contains("example.com") Or TextLine1.Contains("domain.com") Or TextLine1.Contains("somedomain.com") Then
                                AddOkW = False
                            End If

                            If TextLine1.Contains("www.") Or TextLine1.Contains("WWW.") Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".edu") And CheckBoxEdu.Checked = True Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".gov") And CheckBoxGov.Checked = True Then
                                AddOkW = False
                            End If
                            If Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".us") And CheckBoxUs.Checked = True Then
                                AddOkW = False
                            End If
                            If CheckBoxInternational.Checked = True Then
                                If Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ac") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ad") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ae") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".af") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ag") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ai") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".al") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".am") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".an") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ao") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".aq") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ar") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".as") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".at") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".au") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".be") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".br") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ca") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ch") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".de") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".dk") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".eg") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".es") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".eu") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".fj") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".fi") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".fr") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ge") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".gh") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".gr") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".hr") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".hu") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ht") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ie") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".in") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".it") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".jp") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".jo") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".md") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".mx") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ni") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".nl") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".no") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".nz") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ps") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".pk") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".pl") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ph") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".pl") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ro") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ru") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".sa") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".sb") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".sc") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".sd") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".se") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".si") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".su") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".sv") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".th") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".tr") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ua") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ug") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".uk") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".ve") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".vn") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".za") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".zm") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".zr") Or Strings.UCase(Strings.Right(TextLine1, 3)) = Strings.UCase(".zw") Then
                                    AddOkW = False
                                End If
                            End If

                            If Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".bmp") Or Strings.UCase(Strings.Right(TextLine1, 1)) = Strings.UCase("!") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".gif") Or Strings.UCase(Strings.Right(TextLine1, 5)) = Strings.UCase(".jpeg") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".jpg") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".htm") Or Strings.UCase(Strings.Right(TextLine1, 5)) = Strings.UCase(".html") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".mp3") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".mp4") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".pdf") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".php") Or Strings.UCase(Strings.Right(TextLine1, 5)) = Strings.UCase(".aspx") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".png") Or Strings.UCase(Strings.Right(TextLine1, 4)) = Strings.UCase(".xls") Then

                                AddOkW = False
                            End If

                            If CHAR1 = "@" Or CHAR1 = "." Then
                                AddOkW = False
                            End If

                        End If

                        ' As in the workbook path, these characters reject the entry.
                        If TextLine1.Contains("#") Or TextLine1.Contains("$") Or TextLine1.Contains("%") Or TextLine1.Contains("^") Or TextLine1.Contains("*") Or TextLine1.Contains(":") Or TextLine1.Contains(";") Then
                            AddOkW = False
                        End If
                        If TextLine1.Contains("'") Or TextLine1.Contains("{") Or TextLine1.Contains("}") Or TextLine1.Contains("[") Or TextLine1.Contains("]") Or TextLine1.Contains("<") Or TextLine1.Contains(">") Then
                            AddOkW = False
                        End If
                        If TextLine1.Contains("?") Or TextLine1.Contains("/") Or TextLine1.Contains("}") Or TextLine1.Contains(",") Or TextLine1.Contains("?") Then
                            AddOkW = False
                        End If

                        ' More than one '@' rejects the entry, the same rule as in the workbook
                        ' path.
                        For I = 1 To LineLen
                            ' So does an '@' or '.' beside another.
                            If Strings.Mid(TextLine1, CInt(I), 1) = "@" And Strings.Mid(TextLine1, CInt(I + 1), 1) = "." Or Strings.Mid(TextLine1, CInt(I), 1) = "." And Strings.Mid(TextLine1, CInt(I + 1), 1) = "@" Or Strings.Mid(TextLine1, CInt(I), 1) = "@" And Strings.Mid(TextLine1, CInt(I + 1), 1) = "@" Or Strings.Mid(TextLine1, CInt(I), 1) = "." And Strings.Mid(TextLine1, CInt(I + 1), 1) = "." Or Strings.Mid(TextLine1, CInt(I), 5) = Strings.UCase("@www.") Or Strings.Mid(TextLine1, CInt(I), 2) = Strings.UCase(".@") Or Strings.Mid(TextLine1, CInt(I), 2) = Strings.UCase("@.") Then
                                AddOkW = False
                            End If

                            If Strings.Mid(TextLine1, CInt(I), 1) = "@" Then
                                AmpCount = AmpCount + 1
                                If AmpCount > 1 Then
                                    AddOkW = False
                                End If
                            End If

                        Next I
                        AmpCount = 0

                        ' The whole line is compared with each exclusion line. File 2 is reopened
                        ' after every entry so the next comparison starts at the top.
                        Do While Not EOF(2)
                            TextLine2 = LineInput(2)
                            If TextLine1 = TextLine2 Then
                                AddOkW = False
                            Else

                            End If

                        Loop

                        FileClose(2)

                        FileOpen(2, Current2, OpenMode.Input)
                        ' Kept, trimmed and skipped when the entry equals the previous kept one,
                        ' the same rules as in the workbook path.
                        If AddOkW = True And LastStringW <> TextLine1 Then
                            If ProgressBar1.Value < ProgressBar1.Maximum Then
                                ProgressBar1.Value = ProgressBar1.Value + 1
                                If ProgressBar1.Value = ProgressBar1.Maximum Then
                                    ProgressBar1.Value = 0
                                End If
                            End If

                            List1.Items.Add(Trim(TextLine1))
                            LastStringW = TextLine1
                        End If

                        If AddOkW = False Then
                            List3.Items.Add(TextLine1)
                        End If
                        AddOkW = True
                        I = I + 1
                    Loop

                End If
                FileClose(1)
                FileClose(2)
                ' Runs only when the box is ticked, after both input paths have finished. The
                ' counts below are read after this call.
                If CheckBoxRemoveDuplicates.Checked = True Then

                    RemoveDuplicates()

                End If

                REJECTS.Text = List3.Items.Count
                CORRECTED.Text = List1.Items.Count
                ' The exclusion count is the number of lines read from EXCLLIST.TXT, not the
                ' number of entries it rejected.
                EXCLUDE.Text = List2.Items.Count

                ' When INIT holds a value, the kept count shown is INIT minus the reject count
                ' rather than the size of List1. Convert.ToInt32 throws if INIT is not a whole
                ' number.
                If INIT.Text <> "" Then
                    CORRECTED.Text = (Convert.ToInt32(INIT.Text) - Convert.ToInt32(REJECTS.Text))
                End If

                ' Fills the bar to mark the end of the run, whatever value the wrapping counter
                ' had reached.
                ProgressBar1.Value = ProgressBar1.Maximum


                endtime = Date.Now

                ' Subtracting the two Date values gives a TimeSpan, which is shown in its default
                ' hours:minutes:seconds form.
                duration = endtime - starttime

                ExecutionTimeCounterLabel.Text = duration.ToString

            End If
            PictureBox1.Visible = False
        End If
    End Sub
End Class
