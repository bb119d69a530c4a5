' Checks for, previews and runs an all-shop close through stored procedures. ShopCloseAllReady
' reports whether the close procedure exists, ReadShopCloseAllPlan returns the plan as four named
' tables, and ExecuteShopCloseAll sends a 64-character hex fingerprint as 32 bytes. Both database
' calls open their own connection, apply ApplyShopCycleScope for the actor before running, and
' allow 180 seconds.
Option Strict On
Option Explicit On

Imports System.Data.SqlClient
Imports System.Linq

Module M_Shop_Close_All
  Friend Function ShopCloseAllReady() As Boolean
    ' OBJECT_ID with type 'P' yields NULL when no procedure of that name exists, so this returns
    ' True only when dbo.sp_SC_Close_All is present.
    Return Not ClaimQuery(
      "SELECT OBJECT_ID('dbo.sp_SC_Close_All','P') Ready"
    ).Rows(0).IsNull("Ready")
  End Function

  Friend Function ReadShopCloseAllPlan(ByVal shop As String,
                                       ByVal actor As String) As DataSet
    Using cn As New SqlConnection(ClaimConnectionText()),
          cmd As New SqlCommand("dbo.sp_SC_Close_All_Plan", cn)
      cn.Open()
      ApplyShopCycleScope(cn, actor, False)
      cmd.CommandType = CommandType.StoredProcedure
      cmd.CommandTimeout = 180
      cmd.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = shop
      cmd.Parameters.Add("@actor", SqlDbType.NVarChar, 100).Value = actor

      Dim ds As New DataSet
      Dim names() As String
      Using da As New SqlDataAdapter(cmd)
        da.Fill(ds)
      End Using

      ' Exactly four result sets are required and the first must hold one row; anything else
      ' throws, so the renaming loop below never indexes past the last table.
      If ds.Tables.Count <> 4 OrElse ds.Tables(0).Rows.Count <> 1 Then
        Throw New InvalidOperationException(
          "รายการตรวจปิดร้านไม่ครบ กรุณาโหลดใหม่"
        )
      End If

      names = {
        "Summary",
        "Stock",
        "Finance",
        "Blockers"
      }
      ' Tables are named by position: the first result set becomes Summary and the fourth becomes
      ' Blockers.
      For index As Integer = 0 To names.Length - 1
        ds.Tables(index).TableName = names(index)
      Next

      Return ds
    End Using
  End Function

  Friend Sub ExecuteShopCloseAll(ByVal shop As String,
                                 ByVal actor As String,
                                 ByVal fingerprint As String,
                                 ByVal request As Guid,
                                 ByVal reason As String)
    ' A Nothing fingerprint throws NullReferenceException here rather than this message.
    If fingerprint.Length <> 64 Then Throw New InvalidOperationException(
      "กรุณาเปิดตรวจรายการก่อนยืนยันใหม่")
    ' Each pair of hex characters becomes one byte, so "0aff…" gives 10 then 255; a non-hex pair
    ' raises FormatException before any connection opens.
    Dim bytes() As Byte = Enumerable.Range(0, 32).Select(
      Function(index) Convert.ToByte(fingerprint.Substring(index * 2, 2), 16)
      ).ToArray
    Using cn As New SqlConnection(ClaimConnectionText()),
          cmd As New SqlCommand("dbo.sp_SC_Close_All", cn)
      cn.Open()
      ApplyShopCycleScope(cn, actor, False)
      cmd.CommandType = CommandType.StoredProcedure
      cmd.CommandTimeout = 180
      cmd.Parameters.Add("@shop", SqlDbType.NVarChar, 50).Value = shop
      cmd.Parameters.Add("@actor", SqlDbType.NVarChar, 100).Value = actor
      cmd.Parameters.Add(
        "@fingerprint",
        SqlDbType.VarBinary,
        32
      ).Value = bytes
      cmd.Parameters.Add(
        "@request",
        SqlDbType.UniqueIdentifier
      ).Value = request
      cmd.Parameters.Add(
        "@reason",
        SqlDbType.NVarChar,
        500
      ).Value = reason
      ' @confirmation is sent the same value as @shop.
      cmd.Parameters.Add(
        "@confirmation",
        SqlDbType.NVarChar,
        50
      ).Value = shop
      cmd.Parameters.Add("@physical", SqlDbType.Bit).Value = True
      cmd.ExecuteNonQuery()
    End Using
  End Sub
End Module
