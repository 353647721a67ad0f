Imports olampus
Imports TINYLib

Public Class font_reader
    ''' <summary>
    ''' Both forms are created once per font_reader instance and reused by every check. Text placed
    ''' in fjdf's boxes by one call stays there until a later call overwrites it.
    ''' </summary>
    Dim ko As New sf, fjdf As New jkhtvb
    ''' <summary>
    ''' Holds one integer per character of the fifth decoded dongle field. hjkjk_calc fills it; hle
    ''' and hle_sde refresh it.
    ''' </summary>
    Public hjkjaaqk() As Integer
    ''' <summary>
    ''' Prefix for message boxes that report a nonzero TinyErrCode after a dongle call.
    ''' </summary>
    Dim hju As String = "Error code: "
    ''' <summary>
    ''' lkdj and frety stay Nothing until jghjghj runs. Every dongle method calls jghjghj before
    ''' FirstTinyHID for that reason.
    ''' </summary>
    Dim lkdj As String
    Dim frety As String
    ''' <summary>
    ''' Asks hle_e to read the record file and check that record 5 is the gx value of record 1. The
    ''' file is opened and read again for the second comparison.
    ''' </summary>
    Public Function flp() As Boolean
        If hle_e("", "r") = "hayyah" Then
            Return True
        ElseIf hle_e("", "r") = "youkh" Then
            Return False
        End If
    End Function
    ''' <summary>
    ''' Uses worker_income.rpt under the startup folder as a random-access file with 200-byte
    ''' records. Mode "w" stores gx(s_title) in record 1 and gx of that result in record 5, then
    ''' returns s_title. Mode "r" reads both records and returns "hayyah" when record 5 equals
    ''' gx(record 1), otherwise "yokh". Any other mode only closes the file and returns "".
    ''' </summary>
    Public Function hle_e(ByVal s_title As String, ByVal s As String) As String
        Dim a, b, c As String
        a = ""
        b = ""
        ' FreeFile picks a file number not in use, so this open does not collide with other
        ' handles held by the program.
        Dim intFIleNo As Integer = FreeFile()
        Dim fiF As String
        fiF = Application.StartupPath + "\data\rep\worker_income.rpt"
        FileOpen(intFIleNo, fiF, OpenMode.Random, , , 200)
        If s = "w" Then
            a = s_title
            ' Example: gx("ab") is 1358, so record 1 gets "1358" and record 5 gets gx("1358").
            ' That is 6*(21+23+25+28)=582, then 582*4+382=2710.
            FilePut(intFIleNo, gx(a), 1)
            FilePut(intFIleNo, gx(gx(a)), 5)
        End If
        If s = "r" Then
            ' Records are read back into empty strings. The record numbers must match the ones
            ' FilePut used, or the comparison below fails.
            FileGet(intFIleNo, a, 1)
            FileGet(intFIleNo, b, 5)
            FileClose(intFIleNo)
            ' After a "w" write the pair always satisfies this check, because record 5 was
            ' computed from the exact text stored in record 1.
            If b = gx(a) Then
                Return "hayyah"
            Else
                Return "yokh"
            End If
        Else
            FileClose(intFIleNo)
            Return a
        End If
    End Function
    ''' <summary>
    ''' Returns the string stored at record number l of the same file that hle_e uses.
    ''' </summary>
    Public Function hle_e_r(ByVal l As Integer) As String
        Dim a, b, c As String
        a = ""
        b = ""
        Try
            ' Closes file numbers 0 through 200 first, releasing handles earlier calls may have
            ' left open. The Try wraps the whole loop, so the first exception ends the loop and
            ' the rest are not closed.
            For jki As Integer = 0 To 200
                FileClose(jki)
            Next
        Catch ex As Exception

        End Try
        Dim intFIleNo As Integer = FreeFile()
        Dim fiF As String
        fiF = Application.StartupPath + "\data\rep\worker_income.rpt"
        FileOpen(intFIleNo, fiF, OpenMode.Random, , , 200)
        ' An l beyond the last record written leaves a as "" unless the runtime raises an error.
        FileGet(intFIleNo, a, l)
        FileClose(intFIleNo)
        Return a
    End Function
    ''' <summary>
    ''' Writes va into record l of the shared record file and returns "", since a is never
    ''' reassigned.
    ''' </summary>
    Public Function hle_e_w(ByVal va As String, ByVal l As Integer) As String
        Dim a, b, c As String
        a = ""
        b = ""
        Try
            For jki As Integer = 0 To 200
                FileClose(jki)
            Next
        Catch ex As Exception

        End Try
        Dim intFIleNo As Integer = FreeFile()
        Dim fiF As String
        fiF = Application.StartupPath + "\data\rep\worker_income.rpt"
        FileOpen(intFIleNo, fiF, OpenMode.Random, , , 200)
        ' Writing to record 1 or 5 changes what hle_e and flp see on their next read.
        FilePut(intFIleNo, va, l)
        FileClose(intFIleNo)
        Return a
    End Function
    ''' <summary>
    ''' Decodes two stored strings through date_from_string. lkdj is the value passed to
    ''' FirstTinyHID, and frety is the value GetSpecialIDHID must equal.
    ''' </summary>
    Public Sub jghjghj()
        lkdj = public_objects.major.date_from_string("REQyQjF!OEI1QUI0]kUzRkE5NjNDREE3NUFFO[]0]jE=")
        frety = public_objects.major.date_from_string("U01UVlhX][Iw+0k1NkNE")
    End Sub
    ''' <summary>
    ''' Overwrites records 1 and 5 with fixed text and returns "17". gx("17") is (21+27)*4=192, then
    ''' 192*4+382=1150, not 760569. A later hle_e read therefore returns "yokh".
    ''' </summary>
    Public Function hle_ee() As String
        Dim a, b, c As String
        a = ""
        b = ""
        Dim intFIleNo As Integer = FreeFile()
        Dim fiF As String
        fiF = Application.StartupPath + "\data\rep\worker_income.rpt"
        FileOpen(intFIleNo, fiF, OpenMode.Random, , , 200)
        b = "17"
        c = "760569"
        FilePut(intFIleNo, b, 1)
        FilePut(intFIleNo, c, 5)
        FileClose(intFIleNo)
        Return b
    End Function
    ''' <summary>
    ''' Converts each character of v to its digit with Val; a non-digit gives 0. For example "3a7"
    ''' gives {3,0,7}. An empty v makes ReDim produce a zero-length array.
    ''' </summary>
    Public Sub hjkjk_calc(ByVal v As String)
        ReDim hjkjaaqk(v.Length - 1)
        For la0 = 0 To v.Length - 1
            hjkjaaqk(la0) = Val(v.Substring(la0, 1))
        Next
    End Sub
    ''' <summary>
    ''' Opens the dongle, checks its error code, its special ID and a non-empty serial, and hashes
    ''' the serial with lr. It then decodes and splits the data partition. When the counter is not
    ''' positive, it asks through fjdf for a new counter value and writes it. Finally it compares
    ''' field 0 with the pro_yr values for indexes 1 to 10. The first match stores setting 93,
    ''' records the value with hle_e and returns True. sdfrte receives Val of field 0.
    ''' </summary>
    Public Function hle(ByRef sdfrte As Long) As Boolean
        Dim tt4 As TINYLib.Tiny = New TINYLib.TinyClass
        ' DoEvents lets pending window messages run before the blocking dongle calls and dialogs.
        System.Windows.Forms.Application.DoEvents()
        jghjghj()
        Try
            ' A nonzero TinyErrCode after FirstTinyHID means no usable device. The p3 image is
            ' shown and the check fails.
            tt4.FirstTinyHID(lkdj)
            If tt4.TinyErrCode <> 0 Then
                ko.PictureBox1.Image = My.Resources.p3
                ko.ShowDialog()
                Return False
            End If
            Dim ghs As String = tt4.GetSpecialIDHID
            ' The device must report the same special ID that jghjghj decoded into frety.
            If ghs <> frety Then
                ko.PictureBox1.Image = My.Resources.p1
                ko.ShowDialog() : Return False
            End If
            Dim teskar As Integer = 400
            Dim ste, st As String
            Dim te As Integer
            ste = tt4.GetSerialNumberHID
            ' Dashes are removed before hashing, so "A1-B2" and "A1B2" give the same st.
            ste = ste.Replace("-", "")
            If ste = "" Then
                ko.PictureBox1.Image = My.Resources.p1
                ko.ShowDialog() : Return False
            End If
            ' st is lr of the serial, and Val(st) seeds every pro_yr call below. Example: lr("ab")
            ' = (30*2+31*2)*3+422 = 788.
            st = lr(ste)
            Dim teskar2 As Integer = 630

            Dim jjll As String = ""
            jjll = tt4.GetDataPartitionHID(0, 255)
            Dim yy0 As String
            Dim tyl As String
            Dim il0, il1, il2 As Integer
            Dim yy3 As String
            yy0 = public_objects.major.pro_yr(Val(st), 4)
            Dim yy4 As String = public_objects.major.pro_yr(Val(st), 8)
            te = tt4.GetCounterHID
            Dim yy5 As String = public_objects.major.pro_yr(Val(st), 9)
            ' The partition text is decoded before splitting. ft rebuilds it by joining fields
            ' with "@", so a valid record must contain that separator.
            jjll = public_objects.major.date_from_string(jjll)
            yy0 = public_objects.major.pro_yr(Val(st), 4)
            yy5 = public_objects.major.pro_yr(Val(st), 9)
            Dim daadgainsht() As String = public_objects.major.string_splitter(jjll)
            yy5 = public_objects.major.pro_yr(Val(st), 9)
            ' Guards the index accesses below; fewer than five fields, or no "@", ends with the p2
            ' image. Or evaluates every operand, which is harmless here because each operand is
            ' safe on any string.
            If daadgainsht.Length = 0 Or Not jjll.Contains("@") Or daadgainsht.Length < 5 Then
                jjll = "1000"
                yy0 = public_objects.major.pro_yr(Val(st), 4)
                tyl = public_objects.major.pro_yr_rev(jjll, st)
                yy3 = public_objects.major.pro_yr(Val(st), 2)
                ko.PictureBox1.Image = My.Resources.p2
                ko.ShowDialog() : Return False
            End If
            ' Field 4's digits go into hjkjaaqk.
            hjkjk_calc(daadgainsht(4))
            jjll = daadgainsht(0)
            yy0 = public_objects.major.pro_yr(Val(st), 4)
            Dim yy6 As String = public_objects.major.pro_yr(Val(st), 6)
            ' Field 3, trimmed and converted with Val, becomes the multiplier for the new counter;
            ' non-numeric text gives 0.
            il0 = Val(daadgainsht(3).Trim)
            ' Fields 1 and 2 are shown in fjdf's text boxes so they are visible if the dialog
            ' opens below.
            fjdf.serial_TextBox1.Text = daadgainsht(1)
            Dim yy7 As String = public_objects.major.pro_yr(Val(st), 7)
            ' Val of field 0 is handed back through the ByRef argument even if no product index
            ' matches later.
            sdfrte = Val(daadgainsht(0))
            Dim yy8 As String = public_objects.major.pro_yr(Val(st), 8)

            fjdf.barcode_TextBox2.Text = daadgainsht(2)
            Dim yy9 As String = public_objects.major.pro_yr(Val(st), 9)
            Dim yy10 As String = public_objects.major.pro_yr(Val(st), 10)
            tyl = public_objects.major.pro_yr_rev(jjll, st)
            yy9 = public_objects.major.pro_yr(Val(st), 9)
            yy10 = public_objects.major.pro_yr(Val(st), 10)
            yy3 = public_objects.major.pro_yr(Val(st), 2)
            ' te is an Integer, so this branch runs when the counter is 0 or negative.
            If Val(te) - 1 < 0 Then
                yy7 = public_objects.major.pro_yr(Val(st), 7)
                public_objects.major.show_hide_progress(2, "")
                ' Only an OK result continues. Any other result returns False at the Else below
                ' without touching the device.
                fjdf.ShowDialog()
                If fjdf.DialogResult = DialogResult.OK Then
                    yy8 = public_objects.major.pro_yr(Val(st), 8)
                    yy9 = public_objects.major.pro_yr(Val(st), 9)
                    yy10 = public_objects.major.pro_yr(Val(st), 10)
                    ' il1 is never assigned in this method, so it stays 0. il2 becomes fjdf.dfls
                    ' times field 3; for example, dfls 5 and field "4" give 20.
                    il2 = ((teskar \ 4) * il1)
                    yy8 = public_objects.major.pro_yr(Val(st), 8)
                    il2 += fjdf.dfls
                    yy9 = public_objects.major.pro_yr(Val(st), 9)
                    yy10 = public_objects.major.pro_yr(Val(st), 10)
                    il2 *= il0
                    yy8 = public_objects.major.pro_yr(Val(st), 8)
                    yy8 = public_objects.major.pro_yr(Val(st), 8)
                    yy10 = public_objects.major.pro_yr(Val(st), 9)
                    yy10 = public_objects.major.pro_yr(Val(st), 10)
                    ' Disconnects and reconnects before the write. The error code and special ID
                    ' are checked again on the fresh connection.
                    tt4.DisconnectFromTinyHID()
                    tt4.FirstTinyHID(lkdj)
                    If tt4.TinyErrCode <> 0 Then
                        MsgBox(hju & tt4.TinyErrCode.ToString, MsgBoxStyle.Information, "نرم افزار")
                        ko.PictureBox1.Image = My.Resources.p3
                        ko.ShowDialog() : Return False
                    End If
                    ghs = tt4.GetSpecialIDHID
                    If ghs <> frety Then
                        ko.PictureBox1.Image = My.Resources.p1
                        ko.ShowDialog() : Return False
                    End If
                    yy10 = public_objects.major.pro_yr(Val(st), 9)
                    yy10 = public_objects.major.pro_yr(Val(st), 10)

                    yy8 = public_objects.major.pro_yr(Val(st), 8)
                    ' Values above 630 are replaced by 50, not by 630, and negatives by 0. For
                    ' example, 700 is written as 50 and -3 as 0.
                    If il2 > teskar2 Then
                        il2 = 50
                    End If
                    If il2 < 0 Then
                        il2 = 0
                    End If
                    yy10 = public_objects.major.pro_yr(Val(st), 9)
                    yy10 = public_objects.major.pro_yr(Val(st), 10)
                    ' The error code set by SetCounterHID decides success. On failure the code is
                    ' shown and the device is left connected.
                    tt4.SetCounterHID(il2)
                    yy8 = public_objects.major.pro_yr(Val(st), 8)
                    If tt4.TinyErrCode = 0 Then
                        tt4.DisconnectFromTinyHID()
                    Else
                        MsgBox(hju & tt4.TinyErrCode.ToString, MsgBoxStyle.Information, "نرم افزار")
                        ko.PictureBox1.Image = My.Resources.p3
                        ko.ShowDialog() : Return False
                    End If
                    fjdf.barcode_TextBox2.Text = daadgainsht(2)
                Else
                    Return False
                End If
            End If
            Dim yy11 As String = public_objects.major.pro_yr(Val(st), 3)
            ' tyl was set from field 0 and st on every path that reaches here; pro_name2 runs only
            ' when it is non-empty.
            If tyl = "" Then

            Else
                public_objects.major.pro_name2(tyl)
            End If
            Dim fgh As String = public_objects.major.pro_af_read("")
            Dim yy12 As String = public_objects.major.pro_yr(Val(st), 1)
            Dim yy13 As String = public_objects.major.pro_yr(Val(st), 2)
            yy11 = public_objects.major.pro_yr(Val(st), 3)
            yy0 = public_objects.major.pro_yr(Val(st), 4)
            Dim yy14 As String = public_objects.major.pro_yr(Val(st), 5)
            yy6 = public_objects.major.pro_yr(Val(st), 6)
            yy7 = public_objects.major.pro_yr(Val(st), 7)
            yy8 = public_objects.major.pro_yr(Val(st), 8)
            yy9 = public_objects.major.pro_yr(Val(st), 9)
            yy10 = public_objects.major.pro_yr(Val(st), 10)
            ' Candidates are tested in the order 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, and the first
            ' match wins. Each match writes a different value under setting 93 and disconnects. It
            ' then stores the matched text with hle_e "w", so a later flp call finds a valid pair.
            If jjll = yy12 Then
                public_objects.major.sett_writer2_all(93, "olampus", "olampus")
                tt4.DisconnectFromTinyHID()
                hle_e(yy12, "w")
                Return True
            End If
            If jjll = yy13 Then
                public_objects.major.sett_writer2_all(93, "olampus_color", "olampus")
                tt4.DisconnectFromTinyHID()
                hle_e(yy13, "w")
                Return True
            End If
            If jjll = yy11 Then
                public_objects.major.sett_writer2_all(93, "olampus_font", "olampus")
                tt4.DisconnectFromTinyHID()
                hle_e(yy11, "w")
                Return True
            End If
            If jjll = yy0 Then
                public_objects.major.sett_writer2_all(93, "olampus_forcolor", "olampus")
                tt4.DisconnectFromTinyHID()
                hle_e(yy0, "w")
                Return True
            End If
            If jjll = yy14 Then
                public_objects.major.sett_writer2_all(93, "olampus_desktop", "olampus")
                tt4.DisconnectFromTinyHID()
                hle_e(yy14, "w")
                Return True
            End If

            If jjll = yy6 Then
                public_objects.major.sett_writer2_all(93, "olampus_folder", "olampus")
                tt4.DisconnectFromTinyHID()
                hle_e(yy6, "w")
                Return True
            End If
            If jjll = yy7 Then
                public_objects.major.sett_writer2_all(93, "olampus_site", "olampus")
                tt4.DisconnectFromTinyHID()
                hle_e(yy7, "w")
                Return True
            End If
            If jjll = yy8 Then
                public_objects.major.sett_writer2_all(93, "olampus_titr", "olampus")
                tt4.DisconnectFromTinyHID()
                hle_e(yy8, "w")
                Return True
            End If
            If jjll = yy9 Then
                public_objects.major.sett_writer2_all(93, "olampus_pnu", "olampus")
                tt4.DisconnectFromTinyHID()
                hle_e(yy9, "w")
                Return True
            End If
            If jjll = yy10 Then
                public_objects.major.sett_writer2_all(93, "olampus_dpi", "olampus")
                tt4.DisconnectFromTinyHID()
                hle_e(yy10, "w")
                Return True
            End If
            ' Field 0 matched none of the ten candidates.
            ko.PictureBox1.Image = My.Resources.p2
            ko.ShowDialog() : Return False
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "")
            ko.PictureBox1.Image = My.Resources.p3
            ko.ShowDialog() : Return False
        End Try
    End Function
    ''' <summary>
    ''' Repeats hle's connection, ID and serial checks and decodes the same partition. It requires a
    ''' positive counter, then replaces one character of field 4, at index sdfrte, with
    ''' soft_version_permission. The re-encoded partition is written back. fhfhcx returns the new
    ''' field 4, and hjkjk_calc refreshes hjkjaaqk from it.
    ''' </summary>
    Public Function hle_sde(ByRef sdfrte As Integer, ByRef fhfhcx As String) As Boolean
        Dim tt4 As TINYLib.Tiny = New TINYLib.TinyClass
        System.Windows.Forms.Application.DoEvents()
        jghjghj()
        Try
            tt4.FirstTinyHID(lkdj)
            If tt4.TinyErrCode <> 0 Then
                ko.PictureBox1.Image = My.Resources.p3
                ko.ShowDialog() : Return False
            End If
            Dim ghs As String = tt4.GetSpecialIDHID
            If ghs <> frety Then
                ko.PictureBox1.Image = My.Resources.p1
                ko.ShowDialog() : Return False
            End If
            Dim teskar As Integer = 400
            Dim ste, st As String
            Dim te As Integer
            ste = tt4.GetSerialNumberHID
            ste = ste.Replace("-", "")
            If ste = "" Then
                ko.PictureBox1.Image = My.Resources.p1
                ko.ShowDialog() : Return False
            End If
            st = lr(ste)
            Dim teskar2 As Integer = 630

            Dim jjll As String = ""
            Dim tyl As String
            Dim yy3 As String
            Dim il1 As Integer
            jjll = tt4.GetDataPartitionHID(0, 255)
            Dim yy4 As String = public_objects.major.pro_yr(Val(st), 4)
            ' fgh keeps the raw, still-encoded partition text for the backup below.
            Dim fgh As String = jjll
            Dim yy8 As String = public_objects.major.pro_yr(Val(st), 8)
            te = tt4.GetCounterHID
            Dim yy9 As String = public_objects.major.pro_yr(Val(st), 9)
            jjll = public_objects.major.date_from_string(jjll)
            yy4 = public_objects.major.pro_yr(Val(st), 4)
            yy9 = public_objects.major.pro_yr(Val(st), 9)
            Dim daadgainsht() As String = public_objects.major.string_splitter(jjll)
            yy9 = public_objects.major.pro_yr(Val(st), 9)
            ' Saves that raw text under main/monasebat in display_list.dll only when it is over
            ' 100 characters and nothing is stored yet. The first backup is never overwritten
            ' here, and hle_ukhjkjk reads it back.
            If fgh.Length > 100 Then
                Dim gha As String = public_objects.major.form_stt_reader("main", "monasebat", "", "display_list.dll")
                If gha = "" Then
                    public_objects.major.form_stt_saver("main", "monasebat", fgh, "display_list.dll")
                End If
            End If
            If daadgainsht.Length = 0 Or Not jjll.Contains("@") Or daadgainsht.Length < 5 Then
                jjll = "1000"
                yy4 = public_objects.major.pro_yr(Val(st), 4)
                tyl = public_objects.major.pro_yr_rev(jjll, st)
                yy3 = public_objects.major.pro_yr(Val(st), 2)
                ko.PictureBox1.Image = My.Resources.p2
                ko.ShowDialog() : Return False
            End If
            jjll = daadgainsht(0)
            yy4 = public_objects.major.pro_yr(Val(st), 4)

            Dim yy6 As String = public_objects.major.pro_yr(Val(st), 6)

            Dim ap As Integer = Val(daadgainsht(3).Trim)
            fjdf.serial_TextBox1.Text = daadgainsht(1)
            Dim yy7 As String = public_objects.major.pro_yr(Val(st), 7)
            yy8 = public_objects.major.pro_yr(Val(st), 8)
            fjdf.barcode_TextBox2.Text = daadgainsht(2)
            yy9 = public_objects.major.pro_yr(Val(st), 9)
            Dim yy10 As String = public_objects.major.pro_yr(Val(st), 10)
            tyl = public_objects.major.pro_yr_rev(jjll, st)

            yy9 = public_objects.major.pro_yr(Val(st), 9)
            yy10 = public_objects.major.pro_yr(Val(st), 10)
            yy3 = public_objects.major.pro_yr(Val(st), 2)
            ' The opposite test to hle: this path needs a counter above 0, otherwise it shows
            ' public_objects.gergetrtrg and disconnects.
            If Val(te) > 0 Then
                yy7 = public_objects.major.pro_yr(Val(st), 7)
                public_objects.major.show_hide_progress(2, "")
                yy8 = public_objects.major.pro_yr(Val(st), 8)
                yy9 = public_objects.major.pro_yr(Val(st), 9)
                yy10 = public_objects.major.pro_yr(Val(st), 10)
                Dim il2 As Integer = ((teskar \ 4) * il1)
                yy8 = public_objects.major.pro_yr(Val(st), 8)
                il2 += fjdf.dfls
                yy9 = public_objects.major.pro_yr(Val(st), 9)
                yy10 = public_objects.major.pro_yr(Val(st), 10)
                il2 *= ap
                yy8 = public_objects.major.pro_yr(Val(st), 8)
                yy8 = public_objects.major.pro_yr(Val(st), 8)
                yy10 = public_objects.major.pro_yr(Val(st), 9)
                yy10 = public_objects.major.pro_yr(Val(st), 10)
                tt4.DisconnectFromTinyHID()
                tt4.FirstTinyHID(lkdj)
                ' Only a clean reconnect continues; otherwise False is returned without a message.
                If tt4.TinyErrCode = 0 Then
                    ghs = tt4.GetSpecialIDHID
                    If ghs <> frety Then
                        ko.PictureBox1.Image = My.Resources.p1
                        ko.ShowDialog() : Return False
                    End If
                    yy10 = public_objects.major.pro_yr(Val(st), 9)
                    yy10 = public_objects.major.pro_yr(Val(st), 10)

                    Dim mhnf As Integer = public_objects.major.soft_version_permission()
                    ' Remove then Insert replaces the character at zero-based index sdfrte. For
                    ' example, field "12345" with sdfrte 2 and mhnf 7 becomes "12745"; a two-digit
                    ' mhnf lengthens the field by one. An index past the end raises an exception,
                    ' which is caught below.
                    Dim ki As String = daadgainsht(4).Remove(sdfrte, 1)
                    yy9 = public_objects.major.pro_yr(Val(st), 9)
                    yy10 = public_objects.major.pro_yr(Val(st), 10)

                    yy8 = public_objects.major.pro_yr(Val(st), 8)
                    daadgainsht(4) = ki.Insert(sdfrte, mhnf)
                    hjkjk_calc(daadgainsht(4))
                    fhfhcx = daadgainsht(4)
                    If il2 > teskar2 Then
                        il2 = 50
                    End If
                    If il2 < 0 Then
                        il2 = 0
                    End If
                    yy10 = public_objects.major.pro_yr(Val(st), 9)
                    ' Rejoins all fields with the changed field 4 and encodes them so the
                    ' partition keeps the layout hle expects.
                    jjll = ft(daadgainsht)
                    yy10 = public_objects.major.pro_yr(Val(st), 10)
                    ' The whole partition is rewritten; success is judged by TinyErrCode right
                    ' after the call.
                    tt4.SetDataPartitionHID(jjll)
                    yy8 = public_objects.major.pro_yr(Val(st), 8)
                    If tt4.TinyErrCode = 0 Then
                        tt4.DisconnectFromTinyHID()
                        Return True
                    Else
                        MsgBox(hju & tt4.TinyErrCode.ToString, MsgBoxStyle.Information, "نرم افزار")
                        ko.PictureBox1.Image = My.Resources.p3
                        ko.ShowDialog() : Return False
                    End If
                Else
                    Return False
                End If
            Else
                MsgBox(public_objects.gergetrtrg, MsgBoxStyle.Information, "")
                tt4.DisconnectFromTinyHID()
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "")
            ko.PictureBox1.Image = My.Resources.p3
            ko.ShowDialog() : Return False
        End Try
    End Function
    ''' <summary>
    ''' Checks the dongle's ID and serial like the other checks. It then writes the backup that
    ''' hle_sde saved in display_list.dll back to the data partition unchanged. The backup must be
    ''' at least 100 characters long, or a message is shown and False returned.
    ''' </summary>
    Public Function hle_ukhjkjk(ByRef sdfrte As String, ByRef fhfhcx As String) As Boolean
        Dim tt4 As TINYLib.Tiny = New TINYLib.TinyClass
        System.Windows.Forms.Application.DoEvents()
        jghjghj()
        Try
            tt4.FirstTinyHID(lkdj)
            If tt4.TinyErrCode <> 0 Then
                ko.PictureBox1.Image = My.Resources.p3
                ko.ShowDialog() : Return False
            End If
            Dim ghs As String = tt4.GetSpecialIDHID
            If ghs <> frety Then
                ko.PictureBox1.Image = My.Resources.p1
                ko.ShowDialog() : Return False
            End If
            Dim teskar As Integer = 400
            Dim ste, st As String
            ste = tt4.GetSerialNumberHID
            ste = ste.Replace("-", "")
            If ste = "" Then
                ko.PictureBox1.Image = My.Resources.p1
                ko.ShowDialog() : Return False
            End If
            st = lr(ste)
            Dim teskar2 As Integer = 630

            Dim jjll As String = ""
            jjll = public_objects.major.pro_yr(Val(st), 4)
            Dim fgh As String = public_objects.major.pro_yr(Val(st), 9)
            Dim gha As String = public_objects.major.form_stt_reader("main", "monasebat", "", "display_list.dll")
            ' A missing backup reads as "", whose length fails this test.
            If gha.Length < 100 Then
                MsgBox("کاربر گرامی: اطلاعات قبلی قفل شما در دسترس نیست", MsgBoxStyle.MsgBoxHelp, "")
                Return False
            End If

            fgh = public_objects.major.pro_yr(Val(st), 9)
            Dim yy7 As String = public_objects.major.pro_yr(Val(st), 7)

            ' TinyErrCode still holds the result of FirstTinyHID, which already passed above, so
            ' this test repeats that outcome.
            If tt4.TinyErrCode = 0 Then
                ghs = tt4.GetSpecialIDHID
                If ghs <> frety Then
                    ko.PictureBox1.Image = My.Resources.p1
                    ko.ShowDialog() : Return False
                End If
                fgh = gha
                Dim yy10 As String = public_objects.major.pro_yr(Val(st), 10)
                Dim mhnf As Integer = public_objects.major.soft_version_permission()
                ' The backup is the raw text read from the partition, so it is written without
                ' going through ft.
                tt4.SetDataPartitionHID(fgh)
                Dim yy8 As String = public_objects.major.pro_yr(Val(st), 8)
                If tt4.TinyErrCode = 0 Then
                    tt4.DisconnectFromTinyHID()
                    Return True
                Else
                    MsgBox(hju & tt4.TinyErrCode.ToString, MsgBoxStyle.Information, "نرم افزار")
                    ko.PictureBox1.Image = My.Resources.p3
                    ko.ShowDialog() : Return False
                End If
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.ToString, MsgBoxStyle.Critical, "")
            ko.PictureBox1.Image = My.Resources.p3
            ko.ShowDialog() : Return False
        End Try
    End Function
    ''' <summary>
    ''' Joins the fields with "@", drops the final separator and encodes the result with
    ''' date_to_string. For example, {"a","b"} becomes "a@b" before encoding; an empty array yields
    ''' "" before encoding.
    ''' </summary>
    Function ft(ByVal a() As String) As String
        Dim a1 As String = ""
        For da As Integer = 0 To a.Length - 1
            a1 &= a(da) & "@"
        Next
        If a1.EndsWith("@") Then
            a1 = a1.Substring(0, a1.Length - 1)
        End If
        a1 = public_objects.major.date_to_string(a1)
        Return a1
    End Function
    ''' <summary>
    ''' Adds errr's code for each character times (length + 2), then multiplies by 4 and adds 382.
    ''' Characters outside 0-9 and a-z add nothing. An empty string gives 382. Example: "ab" gives
    ''' (30+31)*4 = 244, then 244*4+382 = 1358.
    ''' </summary>
    Public Function gx(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            ' c is a String, but Val turns it back into a number on each pass, so the running sum
            ' works as arithmetic.
            c = Val(c) + Val(errr(m)) * (si + 2)
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 4) + 382
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Like gx, but each code is multiplied by length + 1, followed by *5 + 713. Example: "ab"
    ''' gives 61*3 = 183, then 183*5+713 = 1628.
    ''' </summary>
    Public Function sw(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si + 1)
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 5) + 713
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Multiplier length + 3, then *7 + 901. Example: "ab" gives 61*5 = 305, then 305*7+901 = 3036.
    ''' </summary>
    Public Function qr(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si + 3)
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 7) + 901
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Saves the flag as "true" or "false" in lower case under font_setting/font_is_bold in
    ''' forms_stt.mdf. Any save error is swallowed, so a failed write goes unreported.
    ''' </summary>
    Public Sub font_is_bold_write(ByVal font_is_bold As Boolean)
        Try
            public_objects.major.form_stt_saver("font_setting", "font_is_bold", font_is_bold.ToString.ToLower, "forms_stt.mdf")
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same per-character sum as gx, but the total is multiplied by 8 and 649 is added. Example:
    ''' "ab" gives 244*8+649 = 2601.
    ''' </summary>
    Public Function gd(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si + 2)
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 8) + 649
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Multiplier equals the length, then *3 + 422. hle, hle_sde and hle_ukhjkjk derive st from the
    ''' dongle serial with this function.
    ''' </summary>
    Public Function lr(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            ' Val of the accumulated Double is later converted to Long, so a very long input could
            ' exceed the Long range and raise an overflow.
            c = Val(c) + Val(errr(m)) * (si)
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 3) + 422
        c = cha.ToString
        Return c
    End Function

    ''' <summary>
    ''' Like lr, but 134 is added for every character before the final *3 + 422. Example: "ab" gives
    ''' 60+134 = 194, then 194+62+134 = 390, and 390*3+422 = 1592.
    ''' </summary>
    Public Function lr1(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si) + 134
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 3) + 422
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Same as lr1 with 416 added per character. For "ab": (122+832)*3+422 = 3284.
    ''' </summary>
    Public Function lr2(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si) + 416
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 3) + 422
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Same as lr1 with 175 added per character. For "ab": (122+350)*3+422 = 1838.
    ''' </summary>
    Public Function lr3(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si) + 175
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 3) + 422
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Same as lr1 with 975 added per character. For "ab": (122+1950)*3+422 = 6638.
    ''' </summary>
    Public Function lr4(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si) + 975
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 3) + 422
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Same as lr1 with 811 added per character.
    ''' </summary>
    Public Function lr5(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si) + 811
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 3) + 422
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Same as lr1 with 355 added per character.
    ''' </summary>
    Public Function lr6(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si) + 355
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 3) + 422
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Same as lr1 with 293 added per character.
    ''' </summary>
    Public Function lr7(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si) + 293
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 3) + 422
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Same as lr1 with 532 added per character.
    ''' </summary>
    Public Function lr8(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si) + 532
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 3) + 422
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Same as lr1 with 681 added per character.
    ''' </summary>
    Public Function lr9(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si) + 681
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 3) + 422
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Same as lr1 with 767 added per character.
    ''' </summary>
    Public Function lr10(ByVal sh As String) As String
        Dim si As Long = sh.Length
        Dim m As String = ""
        Dim c As String = ""
        For dd As Long = 1 To si
            m = Mid(sh, dd, 1)
            c = Val(c) + Val(errr(m)) * (si) + 767
        Next
        Dim cha As Long = Val(c)
        cha = (cha * 3) + 422
        c = cha.ToString
        Return c
    End Function
    ''' <summary>
    ''' Maps one character to a numeric code as text: digits 0-9 to 20-29 and letters a-z to 30-55.
    ''' Anything else returns "nil", which Val reads as 0. The hash functions pass one character
    ''' from Mid at a time, so the empty-string case is not reached from them.
    ''' </summary>
    Public Function errr(ByVal a As String) As String
        errr = "nil"
        ' Lower-casing makes "A" and "a" give the same code, so the hashes ignore letter case.
        a = a.ToLower
        Select Case a
            Case "0" : errr = "20"
            Case "1" : errr = "21"
            Case "2" : errr = "22"
            Case "3" : errr = "23"
            Case "4" : errr = "24"
            Case "5" : errr = "25"
            Case "6" : errr = "26"
            Case "7" : errr = "27"
            Case "8" : errr = "28"
            Case "9" : errr = "29"
            Case "a" : errr = "30"
            Case "b" : errr = "31"
            Case "c" : errr = "32"
            Case "d" : errr = "33"
            Case "e" : errr = "34"
            Case "f" : errr = "35"
            Case "g" : errr = "36"
            Case "h" : errr = "37"
            Case "i" : errr = "38"
            Case "j" : errr = "39"
            Case "k" : errr = "40"
            Case "l" : errr = "41"
            Case "m" : errr = "42"
            Case "n" : errr = "43"
            Case "o" : errr = "44"
            Case "p" : errr = "45"
            Case "q" : errr = "46"
            Case "r" : errr = "47"
            Case "s" : errr = "48"
            Case "t" : errr = "49"
            Case "u" : errr = "50"
            Case "v" : errr = "51"
            Case "w" : errr = "52"
            Case "x" : errr = "53"
            Case "y" : errr = "54"
            Case "z" : errr = "55"
            Case "" : errr = "سیستم مورد نظر با قفل سازگاری ندارد.لطفا با بخش خدمات شرکت تماس حاصل نمایید"
        End Select
    End Function
End Class
