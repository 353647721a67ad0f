' Holds application-wide objects and helpers for an SMS-sending program: shared forms and dialogs,
' typed wrappers over numbered slots in the "sms_v2010" settings store reached through major,
' inserts and status updates on the send_sms table, part-count and price calculation for message
' text, and an optional web service proxy. Text is first normalised by empty_remover, then
' msg_len_new turns its length into a part count, and len_calc, len_calc_length and len_calc_rial
' look up per-language limits and prices to scale that count. Module fields initialise in
' declaration order, so pic_path can call major only because major is declared above it.
Imports System.IO
Imports System.Security.Cryptography
Imports System.Net
Imports System.Data

Module public_objects
    ''' <summary>
    ''' Shared instance used throughout the module for settings reads and writes, progress display,
    ''' messages and date lookup.
    ''' </summary>
    Public major As New master
    Public soft_title As String = "olampus"
    ''' <summary>
    ''' Evaluated once at module initialisation, which needs major to already exist.
    ''' </summary>
    Public pic_path As String = major.pathh("\data\pics\background\0\55.jpg")
    Public sd As New save_dialoge
    Public dc As New date_chooser
    Public au As New font_installer_ns.font_reader
    Public yg As New font_installer_ns.font_reader
    Public report_sort As Boolean = True
    Public report_data_band_sort As String = ""
    Public sdd As New save_dialoge
    Public table_namee As String
    Public where_clausee As String
    Public conn_stringg As String
    Public grid_file_name As String
    Public form_tittlee As String
    Public report_namee As String
    Public report_type As String
    Public report_version As String
    Public bb As Boolean
    Public fdate As String
    Public sdate As String
    Public tdate As String
    ''' <summary>
    ''' Overwritten by mess_type on every call, so it reflects the most recent setting read.
    ''' </summary>
    Public bs As Boolean = False
    Public message_formm As New message_form
    Public hjkjaaqk() As Integer
    Public sstt As New Dictionary(Of String, String)
    Public bought_soft_name As String = "333"
    Public bought_soft_version As String = "333"
    Public dfssbdfdf As String = "olampus"
    Public sdfrte As Long = 0
    Public dszxsfdfd As Long = 20
    ''' <summary>
    ''' Private, so within this module only progress_percent touches it.
    ''' </summary>
    Private progress_smss As progress_sms = New progress_sms


    ''' <summary>
    ''' Scrolls the grid so the given row sits fourth from the top, e.g. row 10 makes row 7 the
    ''' first shown. A row below 3 gives a negative index, which throws and is swallowed, leaving
    ''' the scroll unchanged. Grids with fewer than four rows scroll to the top. Always returns an
    ''' empty string.
    ''' </summary>
    Public Function grid_scroll_group(ByVal dg As DataGridView, ByVal current_row As Integer) As String
        Try

            If dg.Rows.Count >= 4 Then
                dg.FirstDisplayedScrollingRowIndex = current_row - 3

            Else
                dg.FirstDisplayedScrollingRowIndex = 0
            End If
        Catch ex As Exception

        End Try

        Return ""

    End Function
    Public Function send_updater(ByVal mo_lname As String, ByVal mo_name As String, ByVal mo_code As Integer, ByVal datee As String, ByVal country_code As Integer, ByVal mobile As String, ByVal persian As Boolean, ByVal english As Boolean, ByVal message As String, ByVal status As String, ByVal st_se_date As String, ByVal st_se_time As String, ByVal user_name As String, ByVal current_date As String, ByVal current_time As String, ByVal send_type As String, ByVal err_desc As String, ByVal sending_pro_num As Integer, ByVal sending_pro_name As String, ByVal auto_send_num As Integer, ByVal auto_send_name As String, ByVal auto_send_date As String, ByVal auto_send_time As String, ByVal group_code As Integer, ByVal group_name As String) As String
        Dim adapter As New cyvoro3TableAdapters.send_smsTableAdapter
        Dim table As New cyvoro3.send_smsDataTable
        ' Key is the current maximum plus one; an empty table (null maximum) gives 0 + 1 = 1.
        Dim next_num As Integer = adapter.max_num.GetValueOrDefault + 1
        ' Argument order differs from this method's parameters: current_time goes before
        ' current_date, and mo_code, group_name and mo_lname sit near the end, matching the
        ' adapter's Insert signature.
        adapter.Insert(next_num, mo_name, datee, country_code, mobile, persian, english, message, status, st_se_date, st_se_time, user_name, current_time, current_date, send_type, mo_code, err_desc, sending_pro_num, sending_pro_name, group_name, group_code, mo_lname)

        Return ""
    End Function
    ''' <summary>
    ''' Drops one leading zero, e.g. "0123" becomes "123". A first character that is not numeric
    ''' makes CDbl throw, and the input then comes back unchanged; empty input returns an empty
    ''' string.
    ''' </summary>
    Public Function zero_delete(ByVal mobile_num As String) As String
        If mobile_num.Length = 0 Then
            Return ""
        End If
        Try
            If CDbl(Left(mobile_num, 1)) = 0 Then
                Return Right(mobile_num, mobile_num.Length - 1)
            Else
                Return mobile_num
            End If
        Catch ex As Exception
            Return mobile_num
        End Try


    End Function
    ''' <summary>
    ''' Cancelling the dialog leaves FileName empty, shows a notice and returns before the progress
    ''' call at the end. An exception while writing is shown but does not stop the progress from
    ''' being hidden or the second dialog from opening.
    ''' </summary>
    Sub export_module(ByVal dt As DataTable)

        Dim sfd As New SaveFileDialog
        Try
            sfd.ShowDialog()
            If sfd.FileName <> "" Then
                major.show_hide_progress(1, "در حال ارسال اطلاعات به مسیر دلخواه")
                ' ".xml" is always appended, so choosing "a.xml" writes "a.xml.xml".
                dt.WriteXml(sfd.FileName + ".xml")
            Else
                MsgBox("کاربر گرامی: مسیر ذخیره سازی مشخص نشده یا قابل دسترسی نیست", MsgBoxStyle.Information, "")
                Return
            End If
        Catch ex As Exception
            major.msg(ex.ToString)
        End Try
        major.show_hide_progress(2, "در حال ارسال اطلاعات به مسیر دلخواه")
        Try

            sdd.ShowDialog()
        Catch ex As Exception

        End Try
        Return

    End Sub
    Sub sound_player(ByVal sn As String)
        Try
            ' sn is joined to the startup path with no separator, so it has to begin with a path
            ' separator to resolve inside the application folder.
            If File.Exists(Application.StartupPath + sn) = True Then
                My.Computer.Audio.Play(Application.StartupPath + sn)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' An empty or "gsm" setting 35 maps to "gsm" and any other value to "net"; a failed read also
    ''' falls back to "gsm".
    ''' </summary>
    Function send_type_dect() As String
        Dim type_str As String = "gsm"
        Try
            type_str = major.sett_reader2_all(35, "sms_v2010")
            If type_str = "" Or type_str = "gsm" Then
                Return "gsm"
            Else
                Return "net"
            End If
        Catch ex As Exception
            Return "gsm"
        End Try

    End Function
    Function inserter(ByVal mo_lname As String, ByVal mo_name As String, ByVal mo_code As Integer, ByVal datee As String, ByVal country_code As Integer, ByVal mobile As String, ByVal persian As Boolean, ByVal english As Boolean, ByVal message As String, ByVal status As String, ByVal st_se_date As String, ByVal st_se_time As String, ByVal user_name As String, ByVal current_date As String, ByVal current_time As String, ByVal send_type As String, ByVal err_desc As String, ByVal mx As Integer, ByVal sending_pro_num As Integer, ByVal sending_pro_name As String, ByVal group_code As Integer, ByVal group_name As String) As String
        Dim adapter As New cyvoro3TableAdapters.send_smsTableAdapter
        adapter.Insert(mx, mo_name, datee, country_code, mobile, persian, english, message, status, st_se_date, st_se_time, user_name, current_time, current_date, send_type, mo_code, err_desc, sending_pro_num, sending_pro_name, group_name, group_code, mo_lname)
        Return ""
    End Function
    Function status_update(ByVal st As String, ByVal mobile As String, ByVal err_mess As String, ByVal mess_type As String, ByVal send_pro_num As Integer) As Integer
        Dim ad As New cyvoro3TableAdapters.send_smsTableAdapter
        Dim rch As Integer = 0
        Dim st_time As String = Format(Now, "HH:mm:ss")
        rch = ad.UpdateQuery_for_send(st, st_time, st_time, err_mess, mobile, mess_type, send_pro_num)
        Return rch

    End Function
    ''' <summary>
    ''' True when setting 11 parses to a positive number; Val of an empty or non-numeric value is 0,
    ''' giving False. The result is stored in the shared bs as well as returned.
    ''' </summary>
    Function mess_type() As Boolean
        bs = False
        If Val(major.sett_reader2_all(11, "sms_v2010")) <= 0 Then
            bs = False
        Else
            bs = True

        End If
        Return bs
    End Function
    ''' <summary>
    ''' send_stop and send_start write "0" and "1" to slot 5, which send_st reads back.
    ''' </summary>
    Sub send_stop()
        Try
            major.sett_writer2_all(5, "0", "sms_v2010")
        Catch ex As Exception

        End Try

    End Sub
    Sub send_start()
        Try
            major.sett_writer2_all(5, "1", "sms_v2010")
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Any value other than 0 or 1, or a failed read, falls out of the Select without a Return, so
    ''' the Boolean default False comes back.
    ''' </summary>
    Function send_st() As Boolean
        Try
            Select Case Val(major.sett_reader2_all(5, "sms_v2010"))
                Case 1
                    Return True
                Case 0
                    Return False
            End Select
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' When setting 54 reads as 0 (an empty value also gives 0 through Val), the text first goes
    ''' through major.num_to_unicode. Afterwards each CRLF becomes a single LF so a line break
    ''' counts as one character, e.g. "a", CRLF, "b" goes from length 4 to 3.
    ''' </summary>
    Function empty_remover(ByVal msg As String) As String
        Dim stt As Integer
        Try
            stt = Val(major.sett_reader2_all(54, "sms_v2010"))
            If stt = 0 Then
                msg = major.num_to_unicode(msg)
            End If

        Catch ex As Exception
        End Try

        Try
            msg = msg
            If (String.IsNullOrEmpty(msg) = True) Then
                Return ""
            End If

            Return Replace(msg, vbCrLf, vbLf)

        Catch ex As Exception
            Return ""
        End Try


    End Function
    ''' <summary>
    ''' Maps text length to a part count. Each part after the first holds diff fewer characters.
    ''' With length 70 and diff 3: 1–70 is 1 part, 71–137 is 2, 138–204 is 3, 205–271 is 4, and
    ''' 272–338 is 5.
    ''' </summary>
    Function msg_len_new(ByVal msgg As String, ByVal message_lengh As Integer, ByVal diff As Integer) As Integer
        Dim len1 As Integer = 0
        Dim length As Integer = message_lengh
        ' Text is normalised here as well, so callers that already passed it through empty_remover
        ' normalise it twice.
        Dim len_m As Integer = empty_remover(msgg).Length
        If len_m >= 1 AndAlso len_m <= length Then
            len1 = 1
        ElseIf len_m >= (length + 1) AndAlso len_m <= length * 2 - diff Then
            len1 = 2
        ElseIf len_m >= (length * 2 - diff) + 1 AndAlso len_m <= (length * 3) - (diff * 2) Then
            len1 = 3
        ElseIf len_m >= ((length * 3) - (diff * 2)) + 1 AndAlso len_m <= length * 4 - (diff * 3) Then
            len1 = 4
        ElseIf len_m >= ((length * 4) - (diff * 3)) + 1 AndAlso len_m <= (length * 5) - (diff * 4) Then
            len1 = 5
        ElseIf len_m = 0 Then
            len1 = 0
        Else
            len1 = -1
        End If
        Return len1

    End Function
    ''' <summary>
    ''' The checked radio button selects settings 1, 2 and 15, otherwise 3, 4 and 16; slot 37
    ''' supplies diff for both. A -1 part count from msg_len_new shows as -1 and gives a negative
    ''' price.
    ''' </summary>
    Sub len_calc(ByVal mess_box As TextBox, ByVal count_tb As Label, ByVal mess_len As Label, ByVal prog_bar As ProgressBar, ByVal radio_butt As RadioButton, ByVal price_label As Control)
        Dim msg As String
        If radio_butt.Checked = True Then
            msg = "p"
        Else
            msg = "e"
        End If

        Dim diff As Integer
        Dim count, message_maximum, per_length, len1 As Integer
        Dim ms As String = empty_remover(mess_box.Text)
        Select Case msg
            Case "p"
                message_maximum = Val(major.sett_reader2_all(1, "sms_v2010"))
                per_length = Val(major.sett_reader2_all(2, "sms_v2010"))
                diff = Val(major.sett_reader2_all(37, "sms_v2010"))
                len1 = msg_len_new(ms, per_length, diff)
            Case "e"

                message_maximum = Val(major.sett_reader2_all(3, "sms_v2010"))
                per_length = Val(major.sett_reader2_all(4, "sms_v2010"))
                diff = Val(major.sett_reader2_all(37, "sms_v2010"))
                len1 = msg_len_new(ms, per_length, diff)

        End Select

        count_tb.Text = len1.ToString + " پیامک"
        Select Case msg
            Case "p"
                ' Price is the part count times the per-part price, e.g. 2 parts at 150 gives
                ' "300".
                price_label.Text = (len1 * Val(major.sett_reader2_all(15, "sms_v2010"))).ToString
            Case "e"
                price_label.Text = (len1 * Val(major.sett_reader2_all(16, "sms_v2010"))).ToString
        End Select

        mess_len.Text = ms.Length
        prog_bar.Maximum = message_maximum * per_length - (message_maximum - 1) * diff
        ' Caps typed input at what the parts hold, each after the first diff fewer, e.g. 5 × 70 - 4 × 3 = 338
        ' characters.
        mess_box.MaxLength = prog_bar.Maximum
        ' Value must not exceed Maximum or ProgressBar throws, which is why Maximum is set first.
        prog_bar.Value = ms.Length
    End Sub
    ''' <summary>
    ''' Same lookup as len_calc without touching any control. A lang other than "p" or "e" leaves
    ''' the count at 0.
    ''' </summary>
    Function len_calc_length(ByVal mess_box As String, ByVal lang As String) As Integer
        Dim msg As String = lang
        Dim diff, length_2, length_1, message_maximum, per_length, len1 As Integer
        Dim ms As String = empty_remover(mess_box)
        Select Case msg
            Case "p"
                message_maximum = Val(major.sett_reader2_all(1, "sms_v2010"))
                per_length = Val(major.sett_reader2_all(2, "sms_v2010"))
                diff = Val(major.sett_reader2_all(37, "sms_v2010"))
                len1 = msg_len_new(ms, per_length, diff)
            Case "e"
                message_maximum = Val(major.sett_reader2_all(3, "sms_v2010"))
                per_length = Val(major.sett_reader2_all(4, "sms_v2010"))
                diff = Val(major.sett_reader2_all(37, "sms_v2010"))
                len1 = msg_len_new(ms, per_length, diff)
        End Select
        Return len1
    End Function
    ''' <summary>
    ''' The product passes through ToString into an Integer, so a fractional price is rounded to a
    ''' whole number before being returned as Double; a lang other than "p" or "e" returns 0.
    ''' </summary>
    Function len_calc_rial(ByVal mess_box As String, ByVal lang As String) As Double
        Dim len As Integer = len_calc_length(empty_remover(mess_box), lang)
        Dim length_2 As Integer
        Select Case lang
            Case "p"
                length_2 = (len * Val(major.sett_reader2_all(15, "sms_v2010"))).ToString
            Case "e"
                length_2 = (len * Val(major.sett_reader2_all(16, "sms_v2010"))).ToString
        End Select
        Return length_2
    End Function
    ''' <summary>
    ''' Strips thousands separators and the currency word so the text can be parsed as a number,
    ''' e.g. "1,200" followed by the currency word becomes "1200".
    ''' </summary>
    Function splitter(ByVal tb As Control) As String
        Dim dd As String = tb.Text.Replace(",", "")
        Dim dd2 As String = dd.Replace("ریال", "")
        Return dd2
    End Function
    Sub progress_percent()
        Try
            ' Integer division by Maximum + 1 avoids dividing by zero when Maximum is 0, e.g.
            ' Value 50 and Maximum 99 give 5000 \ 100 = 50. A full bar with Maximum 100 shows
            ' 10000 \ 101 = 99. If this throws, the catch sets the same label without a number.
            progress_smss.NotifyIcon1.Text = " % نرم افزار ارسال پیامک اورانوس-میزان ارسال: " + (((progress_smss.ProgressBar2.Value * 100) \ (progress_smss.ProgressBar2.Maximum + 1)).ToString)

        Catch ex As Exception
            progress_smss.NotifyIcon1.Text = "نرم افزار ارسال پیامک اورانوس-میزان ارسال: "
        End Try

    End Sub
    Sub date_checker(ByVal tb As Control)
        Try
            ' Only this exact placeholder text is replaced with the current date; any other
            ' content is left as is.
            If tb.Text = "1300/00/00" Then
                tb.Text = major.current_date_read("")
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The read and write helpers below pair up on fixed slots: 31 for this value, 32 for the user
    ''' name, 33 for the password and 36 for the web service address.
    ''' </summary>
    Function tel_num_read(ByVal soft_name As String) As String
        Dim tel_num As String = major.sett_reader2_all(31, "sms_v2010")
        Return tel_num
    End Function
    Function tel_num_write(ByVal current_user As String, ByVal soft_name As String) As String
        major.sett_writer2_all(31, current_user, "sms_v2010")

        Return ""
    End Function
    Function user_name_read(ByVal soft_name As String) As String
        Dim user_name As String = major.sett_reader2_all(32, "sms_v2010")
        Return user_name

    End Function
    Function user_name_write(ByVal current_user As String, ByVal soft_name As String) As String
        major.sett_writer2_all(32, current_user, "sms_v2010")

        Return ""
    End Function
    Function password_read(ByVal soft_name As String) As String
        Dim pass As String = major.sett_reader2_all(33, "sms_v2010")
        Return pass

    End Function
    Function password_write(ByVal current_user As String, ByVal soft_name As String) As String
        major.sett_writer2_all(33, current_user, "sms_v2010")
        Return ""
    End Function
    Function web_service_add_read(ByVal soft_name As String) As String

        Dim add As String = major.sett_reader2_all(36, "sms_v2010")
        Return add

    End Function
    Function web_service_add_write(ByVal current_user As String, ByVal soft_name As String) As String

        major.sett_writer2_all(36, current_user, "sms_v2010")
        Return ""

    End Function
    ''' <summary>
    ''' When no proxy is configured the service keeps whatever proxy it already has.
    ''' web_service_proxy_read is called twice, building a new WebProxy each time.
    ''' </summary>
    Sub ws_proxy_sett(ByVal wss As com.one_sms.www.one_sms_ws)
        If web_service_proxy_read() Is Nothing Then
            Return
        End If
        wss.Proxy = web_service_proxy_read()

    End Sub
    Function web_service_proxy_read() As WebProxy

        Dim pro_en As String = major.sett_reader2_all(52, "sms_v2010")
        ' "true", "True" or an empty value in setting 52 means no proxy is returned; any other
        ' value builds one.
        If pro_en = "true" Or pro_en = "True" Or pro_en = "" Then
            Return Nothing
        End If
        Dim port As String = major.sett_reader2_all(51, "sms_v2010")
        If port = "" Then
            port = "80"
        End If
        Dim add As String = web_service_add_read("")
        add = add.Replace("/one_sms.asmx", "")
        Dim adds = add + ":" + port

        ' The second argument makes requests to local addresses bypass the proxy.
        Dim Proxy As New WebProxy(adds, True)
        Return Proxy

    End Function

End Module
