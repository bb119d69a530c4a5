' Provides the program's shared database access, message boxes, image conversion, keyboard-layout
' switching and small string helpers. Callers put statement text in the module-level Sql field,
' then call one of the cmd_ routines. Each routine opens a connection, runs that text and
' overwrites the shared cmd, DA, DS or DR fields. The Swicht_ConnectionString_Control setting
' picks the connection: an empty value selects the LocalDB file connection Cn, and any other value
' selects the server connection Cn2. Only the grid and picture-box routines close the connection
' afterwards, so the others leave it open for the next call.
Imports System.Data.SqlClient
Imports System.IO

Namespace M_cn ' Its own namespace: unqualified names go to M_cd, and M_cn.X still reaches this module.
Module M_cn


    ''' <summary>
    ''' Both use the ANSI user32 entry points. The current layout name comes back as an
    ''' eight-character hexadecimal string written into the passed buffer.
    ''' </summary>
    Friend Declare Function GetKeyboardLayoutName Lib "user32" Alias "GetKeyboardLayoutNameA" (ByVal pwszKLID As String) As Long
    Friend Declare Function LoadKeyboardLayout Lib "user32" Alias "LoadKeyboardLayoutA" (ByVal pwszKLID As String, ByVal flags As Integer) As Long

    ''' <summary>
    ''' Makes LoadKeyboardLayout activate the layout it loads, not just load it.
    ''' </summary>
    Const KLF_ACTIVATE = &H1
    Friend Const STR_LANG_ENGLISH = "00000409"
    Friend Const STR_LANG_THAI = "0000041E"

    ''' <summary>
    ''' Each value equals the last two hex digits of the matching layout string above: 09 from
    ''' 00000409 and 1E from 0000041E.
    ''' </summary>
    Friend Enum EnumLangue
        LANG_ENGLISH = &H9
        LANG_THAI = &H1E
    End Enum

    ''' <summary>
    ''' Both connections are built once, when the module is first used, so later changes to these
    ''' settings do not reach them.
    ''' </summary>
    Friend Cn As New SqlConnection("Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=" & My.Settings.CN_Parth & ";Integrated Security=True;Connect Timeout=30")
    Friend Cn2 As New SqlConnection("Data Source=" & My.Settings.ServerName_Cn_Control & ";Initial Catalog=" & My.Settings.Databass_Cn_Control & ";user id=" & My.Settings.UserName_Cn_Control & ";password=" & My.Settings.Password_Cn_Control & "")
    Friend cmd As New SqlCommand
    Friend DA As New SqlDataAdapter
    Friend DR As SqlDataReader
    Friend dt As New DataTable
    Friend DS As New DataSet
    ''' <summary>
    ''' Every cmd_ routine reads this when it is called, so it must hold the intended statement
    ''' before each call.
    ''' </summary>
    Friend Sql As String = String.Empty
    Friend password_login As String

    ''' <summary>
    ''' Opens only the connection the setting selects, and only when it is closed. An exception from
    ''' Open is discarded, so the next command on that connection raises the error instead.
    ''' </summary>
    Public Sub connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Try
                If Cn.State = ConnectionState.Closed Then Cn.Open()
            Catch ex As Exception
            End Try
        Else
            Try
                If Cn2.State = ConnectionState.Closed Then Cn2.Open()
            Catch ex As Exception
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Closes only the selected connection, so switching the setting between connect and
    ''' CloseConnect leaves the other one open.
    ''' </summary>
    Public Sub CloseConnect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Try
                If Cn.State = ConnectionState.Open Then Cn.Close()
            Catch ex As Exception
                Return
            End Try
        Else
            Try
                If Cn2.State = ConnectionState.Open Then Cn2.Close()
            Catch ex As Exception
                Return
            End Try
        End If
    End Sub

    ''' <summary>
    ''' No return type is declared, so the affected-row count comes back as Object.
    ''' </summary>
    Friend Function cmd_excuteNonquery()
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
            Return cmd.ExecuteNonQuery()
        Else
            cmd = New SqlCommand(Sql, Cn2)
            Return cmd.ExecuteNonQuery()
        End If
    End Function

    ''' <summary>
    ''' Yields the first column of the first row, Nothing when no row comes back, or DBNull for a
    ''' stored null.
    ''' </summary>
    Friend Function cmd_excuteScalar()
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
            Return cmd.ExecuteScalar()
        Else
            cmd = New SqlCommand(Sql, Cn2)
            Return cmd.ExecuteScalar()
        End If
    End Function

    ''' <summary>
    ''' Binds the grid to a new DataSet's table named "table", then closes the connection. Fill
    ''' leaves it open because connect opened it first.
    ''' </summary>
    Friend Sub cmd_excuteToDataGridView(your_datagridView As DataGridView)
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            DA = New SqlDataAdapter(Sql, Cn)
            DS = New DataSet
            DA.Fill(DS, "table")
            your_datagridView.DataSource = DS.Tables("table")
        Else
            DA = New SqlDataAdapter(Sql, Cn2)
            DS = New DataSet
            DA.Fill(DS, "table")
            your_datagridView.DataSource = DS.Tables("table")
        End If
        CloseConnect()
    End Sub

    ''' <summary>
    ''' Works only from its own sql argument and local adapter, leaving the shared Sql, DA and DS
    ''' fields untouched.
    ''' </summary>
    Friend Function QueryAsDataTable(sql As String) As DataTable
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Dim da = New SqlDataAdapter(sql, Cn)
            Dim ds = New DataSet()
            da.Fill(ds, "result")
            Return ds.Tables("result")
        Else
            Dim da = New SqlDataAdapter(sql, Cn2)
            Dim ds = New DataSet()
            da.Fill(ds, "result")
            Return ds.Tables("result")
        End If
    End Function


    ''' <summary>
    ''' Behaves the same as cmd_excutedatatable below: each call returns the "table" table of a
    ''' fresh DataSet.
    ''' </summary>
    Friend Function cmd_excuteTeDataTable()
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            DA = New SqlDataAdapter(Sql, Cn)
            DS = New DataSet
            DA.Fill(DS, "table")
            Return DS.Tables("table")
        Else
            DA = New SqlDataAdapter(Sql, Cn2)
            DS = New DataSet
            DA.Fill(DS, "table")
            Return DS.Tables("table")
        End If
    End Function

    Friend Function cmd_excutedatatable()
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            DA = New SqlDataAdapter(Sql, Cn)
            DS = New DataSet
            DA.Fill(DS, "table")
            Return DS.Tables("table")
        Else
            DA = New SqlDataAdapter(Sql, Cn2)
            DS = New DataSet
            DA.Fill(DS, "table")
            Return DS.Tables("table")
        End If
    End Function

    ''' <summary>
    ''' Returns the whole new DataSet, which holds the single table "table".
    ''' </summary>
    Friend Function cmd_excuteToDataSet()
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            DA = New SqlDataAdapter(Sql, Cn)
            DS = New DataSet
            DA.Fill(DS, "table")
            Return DS
        Else
            DA = New SqlDataAdapter(Sql, Cn2)
            DS = New DataSet
            DA.Fill(DS, "table")
            Return DS
        End If
    End Function

    ''' <summary>
    ''' The parameter is untyped, so Items is resolved at run time. Only the first column of each
    ''' row is added, after the old items are cleared.
    ''' </summary>
    Friend Sub cmd_excuteComboBoxAndListBox(your_comboBox_or_ListBox)
        connect()
        Try
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
            DR = cmd.ExecuteReader
            your_comboBox_or_ListBox.Items.Clear()
            Do While DR.Read
                your_comboBox_or_ListBox.Items.Add(DR(0))
            Loop
            DR.Close()
        Else
            cmd = New SqlCommand(Sql, Cn2)
            DR = cmd.ExecuteReader
            your_comboBox_or_ListBox.Items.Clear()
            Do While DR.Read
                your_comboBox_or_ListBox.Items.Add(DR(0))
            Loop
            DR.Close()
        End If
        Finally
            ' Closing the reader here also covers an exception mid-read. An open reader would
            ' block the next command on the same connection.
            If DR IsNot Nothing Then DR.Close()
        End Try
    End Sub

    Friend Sub cmd_excuteImageToPictureBox(Your_PictureBox As PictureBox)
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
            ' TryCast turns DBNull, Nothing or any non-byte value into Nothing, which clears the
            ' picture instead of failing.
            Dim data As Byte() = TryCast(cmd.ExecuteScalar(), Byte())
            Your_PictureBox.Image = If(data Is Nothing, Nothing, Image.FromStream(New MemoryStream(data)))
        Else
            cmd = New SqlCommand(Sql, Cn2)
            Dim data As Byte() = TryCast(cmd.ExecuteScalar(), Byte())
            Your_PictureBox.Image = If(data Is Nothing, Nothing, Image.FromStream(New MemoryStream(data)))
        End If
        CloseConnect()
    End Sub

    ''' <summary>
    ''' cmd_excuteScalar connects again itself, and the connection stays open afterwards.
    ''' </summary>
    Friend Function cmd_excuteImage() As Image
        connect()
        Dim data As Byte() = TryCast(cmd_excuteScalar(), Byte())
        Return If(data Is Nothing, Nothing, Image.FromStream(New MemoryStream(data)))
    End Function

    ''' <summary>
    ''' Encodes the picture as BMP bytes and returns them as an Object array. The box must hold an
    ''' image, or Save is called on Nothing.
    ''' </summary>
    Friend Function convert_PictureBox_toDatabase(your_pictureBox As PictureBox)
        Dim ms As New MemoryStream()
        your_pictureBox.Image.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
        Dim arr As Byte() = ms.ToArray()
        Return arr.ToArray()
    End Function

    Friend Sub msg_error(text As String, Optional title As String = "ผิดพลาด")
        MsgBox(text, MsgBoxStyle.Critical, title)
    End Sub

    Friend Sub msg_ok(text As String, Optional title As String = "สำเร็จ")
        MsgBox(text, vbOKOnly + vbInformation, title)
    End Sub

    Friend Sub msg_confirm(text As String, Optional title As String = "แจ้งเตือน")
        MsgBox(text, MsgBoxStyle.Exclamation, title)
    End Sub

    ''' <summary>
    ''' Returns MsgBoxResult.Yes or MsgBoxResult.No, which callers compare against.
    ''' </summary>
    Friend Function confirm(text As String, Optional title As String = "ยืนยัน")
        Return MsgBox(text, vbYesNo + vbQuestion, title)
    End Function

    Friend Function rnd_security_code()
        Using rng As New System.Security.Cryptography.RNGCryptoServiceProvider()
            Dim bytes(3) As Byte
            rng.GetBytes(bytes)
            ' Four random bytes form a UInt32, and its remainder by one million is padded to six
            ' digits. For example, 42 gives "000042" and 4294967295 gives "967295".
            Return (BitConverter.ToUInt32(bytes, 0) Mod 1000000UI).ToString.PadLeft(6, "0")
        End Using
    End Function

    Friend Function Change_Barcode_Modul(number As String) As String
        Dim ch As String = ""
        ' Maps each listed character to a digit and copies every other character unchanged. For
        ' example, "ๅ/-A" becomes "123A".
        For Each x As Char In number
            Select Case x
                Case "ๅ"
                    ch += "1"
                Case "/"
                    ch += "2"
                Case "-"
                    ch += "3"
                Case "ภ"
                    ch += "4"
                Case "ถ"
                    ch += "5"
                Case "ุ"
                    ch += "6"
                Case "ึ"
                    ch += "7"
                Case "ค"
                    ch += "8"
                Case "ต"
                    ch += "9"
                Case "จ"
                    ch += "0"
                Case Else
                    ch += x
            End Select
        Next
        Return ch
    End Function

    '--------------------Change_LANG !!---------------------

    Friend Function SwitchKeyboardLang(strLangID As String) As Boolean
        ' Any failure in the calls below skips ahead and leaves blnRet False.
        On Error Resume Next
        Dim blnRet As Boolean, strHKL As String
        ' The API writes into this buffer, so it must be pre-sized to the eight characters of a
        ' layout name.
        strHKL = Space(8)
        Call GetKeyboardLayoutName(strHKL)

        ' Skips loading when the requested layout is already current.
        If strHKL = strLangID Then
            blnRet = True
        Else
            strHKL = Space(8)
            ' After activating, the name is read again so the result reflects the layout actually
            ' in effect.
            Call LoadKeyboardLayout(strLangID, KLF_ACTIVATE)
            Call GetKeyboardLayoutName(strHKL)
            If strHKL = strLangID Then
                blnRet = True
            End If
        End If

        SwitchKeyboardLang = blnRet
    End Function

    ''' <summary>
    ''' The result is ignored, so a failed switch goes unreported.
    ''' </summary>
    Friend Sub Change_LANG_English()
        If SwitchKeyboardLang(STR_LANG_ENGLISH) Then
        End If
    End Sub

    Friend Sub Change_LANG_Thai()
        If SwitchKeyboardLang(STR_LANG_THAI) Then
        End If
    End Sub
    '--------------------Change_LANG !!---------------------


    '-----------------คำสั่งปรับขนาด รูปภาพ-------------------
    Friend Function ResizeImage(img As Image, W As Integer, H As Integer) As Image
        ' Stretches the image to exactly W by H without keeping its aspect ratio.
        Try
            ' A zero or negative size throws here, and the catch turns that into a Nothing result.
            Dim bitmap = New Bitmap(W, H)
            Using g = Graphics.FromImage(bitmap)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(img, New Rectangle(0, 0, W, H))
            End Using
            Return bitmap
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    '-----------------คำสั่งปรับขนาด รูปภาพ-------------------

End Module
End Namespace
