' Runs SQL text against one of two connections and hands the results back as tables, grid or list
' contents, scalars or images, alongside message-box, six-digit-code, keyboard-layout and
' image-resize helpers. Each query method checks My.Settings.Swicht_ConnectionString_Control: when
' it is empty it uses Cn, a LocalDB file attached from CN_Parth, and otherwise Cn2, built from the
' server settings. Most cmd_ methods take no argument and run the shared Sql field, so callers
' must assign Sql first. The shared cmd, DA, DS and DR fields are replaced on every call.
Imports System.Data.SqlClient
Imports System.IO
Imports DevExpress.XtraEditors

Namespace Module_database ' Its own namespace: unqualified names go to M_cd, and Module_database.X still reaches this module.
Module Module_database

    ''' <summary>
    ''' Both connections are built once, when the module first loads, and every call reuses them;
    ''' nothing here rebuilds them when the settings change.
    ''' </summary>
    Friend Cn As New SqlConnection("Data Source=(LocalDB)\MSSQLLocalDB;AttachDbFilename=" & My.Settings.CN_Parth & ";Integrated Security=True;Connect Timeout=30")
    Friend Cn2 As New SqlConnection("Data Source=" & My.Settings.ServerName_Cn_Control & ";Initial Catalog=" & My.Settings.Databass_Cn_Control & ";user id=" & My.Settings.UserName_Cn_Control & ";password=" & My.Settings.Password_Cn_Control)

    ''' <summary>
    ''' The parameter Sql hides the module field Sql, because VB names ignore case, so the shared
    ''' query text is neither read nor changed. The connection is left open afterwards.
    ''' </summary>
    Public Function executeSql(Sql As String) As DataTable
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Dim da As SqlDataAdapter = New SqlDataAdapter(Sql, Cn)
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "result")
            Return ds.Tables("result")
        Else
            Dim da As SqlDataAdapter = New SqlDataAdapter(Sql, Cn2)
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "result")
            Return ds.Tables("result")
        End If
    End Function

    ''' <summary>
    ''' Opens only a Closed connection and swallows any failure. An error then surfaces later: Fill
    ''' opens a closed connection itself, while the SqlCommand methods throw because the connection
    ''' is not open.
    ''' </summary>
    Friend Sub connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then ''เรียกค่าจาก swicth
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
    ''' Closes only the connection that the switch currently selects. If the setting changed after
    ''' connect ran, the other connection stays open.
    ''' </summary>
    Friend Sub CloseConnect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Try
                If Cn.State = ConnectionState.Open Then Cn.Close()
            Catch ex As Exception
            End Try
        Else
            Try
                If Cn2.State = ConnectionState.Open Then Cn2.Close()
            Catch ex As Exception
            End Try
        End If

    End Sub


    Friend cmd As New SqlCommand

    ''' <summary>
    ''' Returns the affected-row count as Object and leaves the connection open for the next call.
    ''' </summary>
    Friend Function cmd_excuteNonquery()
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
            Return cmd.ExecuteNonQuery
        Else
            cmd = New SqlCommand(Sql, Cn2)
            Return cmd.ExecuteNonQuery
        End If


    End Function


    ''' <summary>
    ''' ExecuteScalar returns the first column of the first row. It gives Nothing when there are no
    ''' rows and DBNull.Value when that cell is NULL.
    ''' </summary>
    Friend Function cmd_excuteScalar()

        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
            Return cmd.ExecuteScalar
        Else
            cmd = New SqlCommand(Sql, Cn2)
            Return cmd.ExecuteScalar
        End If

    End Function

    Friend DA As New SqlDataAdapter
    Friend dt As New DataTable
    Friend DS As New DataSet

    ''' <summary>
    ''' The grid keeps the filled, disconnected DataTable, so closing the connection afterwards does
    ''' not empty it.
    ''' </summary>
    Friend Sub cmd_excuteToDataGridView(ByVal your_datagridView As DataGridView)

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
    ''' Returns a DataTable typed as Object. Each call creates a new DS, so a table returned earlier
    ''' stays intact.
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

    Friend Function QueryAsDataTable(ByVal sql As String) As DataTable
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            Dim da As SqlDataAdapter = New SqlDataAdapter(sql, Cn)
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "result")
            Return ds.Tables("result")
        Else
            Dim da As SqlDataAdapter = New SqlDataAdapter(sql, Cn2)
            Dim ds As DataSet = New DataSet
            da.Fill(ds, "result")
            Return ds.Tables("result")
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
    ''' Returns the whole DataSet, whose single table is named "table". The same object also stays
    ''' in the shared DS field.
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


    Friend DR As SqlDataReader

    ''' <summary>
    ''' The Object parameter is late-bound, so any control that exposes Items.Clear and Items.Add
    ''' works. Only column 0 of each row is added. Items are cleared only after ExecuteReader
    ''' succeeds, so a failing query leaves the old items in place.
    ''' </summary>
    Friend Sub cmd_excuteComboBoxAndListBox(ByVal your_comboBox_or_ListBox As Object)
        connect()
        Try
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
            DR = cmd.ExecuteReader
            your_comboBox_or_ListBox.Items.Clear()
            While DR.Read
                your_comboBox_or_ListBox.Items.Add(DR(0))
            End While
            DR.Close()
        Else
            cmd = New SqlCommand(Sql, Cn2)
            DR = cmd.ExecuteReader
            your_comboBox_or_ListBox.Items.Clear()
            While DR.Read
                your_comboBox_or_ListBox.Items.Add(DR(0))
            End While
            DR.Close()
        End If
        Finally
            ' Runs even when reading throws, so the reader and the connection are released.
            ' Closing an already closed reader a second time does nothing.
            If DR IsNot Nothing Then DR.Close()
            CloseConnect()
        End Try
    End Sub


    Friend Sub cmd_excuteImageToPictureBox(ByVal Your_PictureBox As PictureBox)
        connect()
        If My.Settings.Swicht_ConnectionString_Control = "" Then
            cmd = New SqlCommand(Sql, Cn)
            ' ExecuteScalar returns the first column of the first row, which holds image bytes or
            ' nothing. The MemoryStream is left open because Image.FromStream needs its stream for
            ' as long as the image lives.
            Dim buffer() As Byte = TryCast(cmd.ExecuteScalar, Byte())
            Your_PictureBox.Image = If(buffer Is Nothing, Nothing, Image.FromStream(New IO.MemoryStream(buffer)))
        Else
            cmd = New SqlCommand(Sql, Cn2)
            Dim buffer() As Byte = TryCast(cmd.ExecuteScalar, Byte())
            Your_PictureBox.Image = If(buffer Is Nothing, Nothing, Image.FromStream(New IO.MemoryStream(buffer)))
        End If

        ' The connection can close here because the image bytes are already held in memory.
        CloseConnect()
    End Sub

    ''' <summary>
    ''' Runs Sql through cmd_excuteScalar, which calls connect again; that call is harmless because
    ''' only a closed connection is reopened. A NULL cell makes TryCast yield Nothing, so no image
    ''' is returned.
    ''' </summary>
    Friend Function cmd_excuteImage() As Image

        connect()
        Dim buffer() As Byte = TryCast(cmd_excuteScalar(), Byte())
        Return If(buffer Is Nothing, Nothing, Image.FromStream(New MemoryStream(buffer)))
    End Function

    ''' <summary>
    ''' Requires PictureBox.Image to be set. Saving as BMP stores the pixels uncompressed, so the
    ''' bytes grow with width times height, and ToArray returns one more copy.
    ''' </summary>
    Friend Function convert_PictureBox_toDatabase(your_pictureBox As PictureBox)
        Dim mstream As New System.IO.MemoryStream()
        your_pictureBox.Image.Save(mstream, Imaging.ImageFormat.Bmp)
        Dim arrImage() As Byte = mstream.ToArray()

        Return arrImage.ToArray
    End Function

    Friend password_login As String

    Friend Sub msg_error(text As String, Optional title As String = "ผิดพลาด")
        MsgBox(text, MsgBoxStyle.Critical, title)
    End Sub

    Friend Sub msg_ok(text As String, Optional title As String = "สำเร็จ")
        MsgBox(text, MsgBoxStyle.Information, title)
    End Sub

    ''' <summary>
    ''' Only shows a warning; it gives the caller no answer back, unlike confirm below.
    ''' </summary>
    Friend Sub msg_confirm(text As String, Optional title As String = "แจ้งเตือน")
        MsgBox(text, MsgBoxStyle.Exclamation, title)
    End Sub

    ''' <summary>
    ''' Returns MsgBoxResult.Yes or MsgBoxResult.No, typed as Object.
    ''' </summary>
    Friend Function confirm(text As String, Optional title As String = "ยืนยัน")
        Return MsgBox(text, MsgBoxStyle.Question + MsgBoxStyle.YesNo, title)
    End Function

    Friend Function rnd_security_code()

        Dim bytes(3) As Byte
        Using rng As Security.Cryptography.RandomNumberGenerator = Security.Cryptography.RandomNumberGenerator.Create()
            rng.GetBytes(bytes)
        End Using
        ' Four random bytes become an unsigned 32-bit value and are reduced modulo one million,
        ' then padded to six digits. For example, 1000042 gives 42, which becomes "000042", and
        ' 4294967295 gives "967295".
        Return CInt(BitConverter.ToUInt32(bytes, 0) Mod 1000000UI).ToString.PadLeft(6, "0")


    End Function

    ''' <summary>
    ''' With Declare, a ByVal String is copied back after the call, which lets GetKeyboardLayoutName
    ''' write into the buffer it is given.
    ''' </summary>
    Friend Declare Function GetKeyboardLayoutName Lib "user32" _
        Alias "GetKeyboardLayoutNameA" (ByVal pwszKLID As String) As Long

    Friend Declare Function LoadKeyboardLayout Lib "user32" _
        Alias "LoadKeyboardLayoutA" (ByVal pwszKLID As String, _
            ByVal flags As Integer) As Long

    Private Const KLF_ACTIVATE = 1
    Friend Const STR_LANG_ENGLISH As String = "00000409"
    Friend Const STR_LANG_THAI As String = "0000041E"

    Friend Enum EnumLangue
        LANG_ENGLISH = &H9
        LANG_THAI = &H1E
    End Enum


    Friend Function SwitchKeyboardLang(ByVal strLangID As String) As Boolean

        ' Any API error is skipped, and the function then returns its default, False.
        On Error Resume Next

        Dim strCurLang As String

        ' The eight spaces make a buffer the right size for a layout name, so the comparison with
        ' strLangID checks the whole string.
        strCurLang = Space(8)
        Call GetKeyboardLayoutName(strCurLang) '取当前的语言状态

        If strCurLang = strLangID Then '判断和当前的是否相同
            SwitchKeyboardLang = True
            Exit Function
        Else '不同则切换
            strCurLang = Space(8)
            Call LoadKeyboardLayout(strLangID, KLF_ACTIVATE)
            Call GetKeyboardLayoutName(strCurLang)
        End If



        ' True only if the layout read back after loading matches the requested ID. Otherwise the
        ' function stays False.
        If strCurLang = strLangID Then
            SwitchKeyboardLang = True
        End If

    End Function

    Friend Sub Change_LANG_English()

        ' The result is ignored, so this sub only attempts the switch.
        If SwitchKeyboardLang(STR_LANG_ENGLISH) = True Then

        End If
    End Sub

    Friend Sub Change_LANG_Thai()
        If SwitchKeyboardLang(STR_LANG_THAI) = True Then

        End If
    End Sub

    ''' <summary>
    ''' Stretches the image to exactly W by H without keeping the aspect ratio; an 800×600 image
    ''' drawn into 100×100 is squashed horizontally.
    ''' </summary>
    Friend Function ResizeImage(img As Image, W As Integer, H As Integer) As Image
        Try
            Dim Img_Dest As New Bitmap(W, H)
            Using gr As Graphics = Graphics.FromImage(Img_Dest)
                gr.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                gr.DrawImage(img, New Rectangle(0, 0, W, H))
            End Using

            Return Img_Dest
        Catch ex As Exception

            ' Any failure returns Nothing, including the ArgumentException that Bitmap throws when
            ' W or H is zero or negative.
            Return Nothing
        End Try

    End Function


    ''''''''''''''''''''''======Report===================
    Friend Sql As String = String.Empty

    ''LocalDb 
    Friend Cn_Report As String = Cn.ConnectionString

    ''Sql  sever
    Friend Cn_Report2 As String = Cn2.ConnectionString

End Module
End Namespace
