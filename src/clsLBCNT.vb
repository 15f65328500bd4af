Imports Npgsql

Namespace Global.clsLBCNT

    ''' <summary>
    ''' Label control (table LBCNT: six titles with a tax-included flag each, one row a company and
    ''' code) and label format (table LBFMT: ten print lines a company and title tag).
    ''' </summary>
    Public Class mclsLBCNT

        ''' <summary>One label control row.</summary>
        Public Structure udtLBCNT
            Public mintKAISYA As Integer
            Public mintCD As Integer
            Public mstrTITLE1 As String
            Public mstrTITLE2 As String
            Public mstrTITLE3 As String
            Public mstrTITLE4 As String
            Public mstrTITLE5 As String
            Public mstrTITLE6 As String
            Public mintZEIFLG1 As Integer
            Public mintZEIFLG2 As Integer
            Public mintZEIFLG3 As Integer
            Public mintZEIFLG4 As Integer
            Public mintZEIFLG5 As Integer
            Public mintZEIFLG6 As Integer
            Public mintTNMTNO As Integer
            Public mstrPGMID As String
        End Structure

        ''' <summary>One label format row: the paper fields and one printed line.</summary>
        Public Structure udtLBFMT
            ''' <summary>
            ''' mintKAISYA and mintTag are the keys of a line. The line number is not a field:
            ''' fncLBFMT_Command takes it from the slot index.
            ''' </summary>
            Public mintKAISYA As Integer
            Public mintTag As Integer
            Public mstrYOUSI_INFO01 As String
            Public mstrYOUSI_INFO02 As String
            Public mstrYOUSI_INFO03 As String
            Public mstrYOUSI_INFO04 As String
            Public mstrYOUSI_INFO05 As String
            Public mstrYOUSI_INFO06 As String
            Public mstrFIELD_INFO01 As String
            Public mstrFIELD_INFO02 As String
            Public mstrFIELD_INFO03 As String
            Public mstrFIELD_INFO04 As String
            Public mstrFIELD_INFO05 As String
            Public mstrFIELD_INFO06 As String
            Public mstrFIELD_INFO07 As String
            Public mstrFIELD_INFO08 As String
            Public mstrFIELD_INFO09 As String
            Public mstrFIELD_INFO10 As String
            Public mintTNMTNO As Integer
            Public mstrPGMID As String
        End Structure

        ''' <summary>
        ''' This class neither assigns nor opens the connection, so the caller must set it to an
        ''' open connection before any call. mclsCommDB.pfcDBOpen opens one such connection.
        ''' </summary>
        Public mcnnMate As NpgsqlConnection
        Public mobjcommDB As clsCommDB.mclsCommDB

        ' Keys of the counts and of the label format read
        Public mintKaisya As Integer
        ''' <summary>
        ''' Only fncLbcnt_CheckCnt reads mintCd. The LBCNT read and writes take their keys from
        ''' mudtLBCNT(0), so to count a row and then read it, both must be set to the same row.
        ''' </summary>
        Public mintCd As Integer
        ''' <summary>
        ''' mintTag, with mintKaisya, drives fncLbfmt_CheckCnt and fncラベルフォーマット_get. The LBFMT
        ''' writes take their keys from each mudtLBFMT slot instead.
        ''' </summary>
        Public mintTag As Integer

        ''' <summary>
        ''' This array has a single element, and only index 0 is ever used.
        ''' </summary>
        Public mudtLBCNT(0) As udtLBCNT
        Public mudtLBFMT(10) As udtLBFMT                ' 1 to 10: lines; 0: key of the delete
        ''' <summary>
        ''' Each read assigns a new DataTable, so a reference kept from before a read still holds
        ''' the old rows.
        ''' </summary>
        Public mDBTable As New DataTable                ' rows of the label format read

        ' Columns besides the keys; each parameter bears its column's name.
        Private Shared ReadOnly mstrLBCNT_COL() As String = {"TITLE1", "TITLE2", "TITLE3", "TITLE4", "TITLE5", "TITLE6",
            "ZEIFLG1", "ZEIFLG2", "ZEIFLG3", "ZEIFLG4", "ZEIFLG5", "ZEIFLG6", "TNMTNO", "PGMID"}
        ''' <summary>
        ''' In both lists, the order must match the value array in fncLBCNT_Command or
        ''' fncLBFMT_Command, because the n-th value there is named by the n-th entry here. The
        ''' lists also build the INSERT column list and the UPDATE SET list, so a new column goes in
        ''' both the list and the value array.
        ''' </summary>
        Private Shared ReadOnly mstrLBFMT_COL() As String = {"YOUSI_INFO01", "YOUSI_INFO02", "YOUSI_INFO03", "YOUSI_INFO04", "YOUSI_INFO05", "YOUSI_INFO06",
            "FIELD_INFO01", "FIELD_INFO02", "FIELD_INFO03", "FIELD_INFO04", "FIELD_INFO05", "FIELD_INFO06", "FIELD_INFO07", "FIELD_INFO08", "FIELD_INFO09", "FIELD_INFO10",
            "TNMTNO", "PGMID"}

        ''' <summary>
        ''' Every command that uses these clauses must add parameters named KAISYA and CD, or KAISYA
        ''' and TAG.
        ''' </summary>
        Private Const mstrLBCNT_KEY As String = " WHERE KAISYA = @KAISYA AND CD = @CD"
        Private Const mstrLBFMT_KEY As String = " WHERE KAISYA = @KAISYA AND TAG = @TAG"

        '----------------------------------
        ' ラベルコントロール
        '----------------------------------
        Public Sub subラベルコントロール_Clear_All()
            ' The new value has zero keys and Nothing Strings, and the Strings are later sent as
            ' "".
            mudtLBCNT(0) = New udtLBCNT
        End Sub

        ''' <summary>Rows for (mintKaisya, mintCd); -1 when the read fails.</summary>
        Public Function fncLbcnt_CheckCnt() As Integer
            ' For mintKaisya 1 and mintCd 5, this counts the LBCNT rows with KAISYA 1 and CD 5. A
            ' missing row gives 0 and a failure gives -1, so callers must tell the two apart.
            Return fncCount("SELECT COUNT(*) FROM LBCNT" & mstrLBCNT_KEY, "CD", mintCd)
        End Function

        ''' <summary>Reads the row keyed by mudtLBCNT(0)'s company and code into it; True when read.</summary>
        Public Function fncラベルコントロール_get() As Boolean
            Try
                ' The SELECT uses only @KAISYA and @CD, although the command also carries every
                ' value parameter. Using disposes both the reader and the command, on the early
                ' Return too.
                Using cmd As NpgsqlCommand = fncLBCNT_Command("SELECT * FROM LBCNT" & mstrLBCNT_KEY), rdr As NpgsqlDataReader = cmd.ExecuteReader()
                    ' When more than one row matches, only the first is read.
                    If Not rdr.Read() Then
                        Return False
                    End If
                    With mudtLBCNT(0)
                        ' CStr or CInt of a NULL column throws, and the Catch returns False.
                        ' Fields assigned before the throw keep their new values.
                        .mstrTITLE1 = CStr(rdr("TITLE1"))
                        .mstrTITLE2 = CStr(rdr("TITLE2"))
                        .mstrTITLE3 = CStr(rdr("TITLE3"))
                        .mstrTITLE4 = CStr(rdr("TITLE4"))
                        .mstrTITLE5 = CStr(rdr("TITLE5"))
                        .mstrTITLE6 = CStr(rdr("TITLE6"))
                        .mintZEIFLG1 = CInt(rdr("ZEIFLG1"))
                        .mintZEIFLG2 = CInt(rdr("ZEIFLG2"))
                        .mintZEIFLG3 = CInt(rdr("ZEIFLG3"))
                        .mintZEIFLG4 = CInt(rdr("ZEIFLG4"))
                        .mintZEIFLG5 = CInt(rdr("ZEIFLG5"))
                        .mintZEIFLG6 = CInt(rdr("ZEIFLG6"))
                        .mintTNMTNO = CInt(rdr("TNMTNO"))
                        .mstrPGMID = CStr(rdr("PGMID"))
                    End With
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function fncラベルコントロール_新規() As Boolean
            ' Each name gets its "@" from the literal and the ", @" separator, giving VALUES
            ' (@KAISYA, @CD, @TITLE1, ..., @PGMID).
            Return fncExecute(fncLBCNT_Command("INSERT INTO LBCNT (KAISYA, CD, " & String.Join(", ", mstrLBCNT_COL) &
                                               ") VALUES (@KAISYA, @CD, @" & String.Join(", @", mstrLBCNT_COL) & ")"))
        End Function

        Public Function fncラベルコントロール_変更() As Boolean
            ' All fourteen non-key columns are set. fncExecute returns False when no row matches,
            ' so this never inserts.
            Return fncExecute(fncLBCNT_Command("UPDATE LBCNT SET " & fncSet(mstrLBCNT_COL) & mstrLBCNT_KEY))
        End Function

        Public Function fncラベルコントロール_削除() As Boolean
            ' Returns False when no row existed to delete.
            Return fncExecute(fncLBCNT_Command("DELETE FROM LBCNT" & mstrLBCNT_KEY))
        End Function

        ' The command with mudtLBCNT(0)'s values as parameters (a String left Nothing goes as "").
        Private Function fncLBCNT_Command(ByVal strSQL As String) As NpgsqlCommand
            ' The command is returned undisposed: fncExecute disposes it, and fncラベルコントロール_get
            ' disposes it through its Using.
            Dim cmd As New NpgsqlCommand(strSQL, mcnnMate)
            With mudtLBCNT(0)
                cmd.Parameters.AddWithValue("KAISYA", .mintKAISYA)
                cmd.Parameters.AddWithValue("CD", .mintCD)
                ' The Integers are boxed to Object. If(objValue, "") replaces only Nothing, which
                ' only the String fields can hold.
                For Each objValue As Object In {.mstrTITLE1, .mstrTITLE2, .mstrTITLE3, .mstrTITLE4, .mstrTITLE5, .mstrTITLE6,
                                                .mintZEIFLG1, .mintZEIFLG2, .mintZEIFLG3, .mintZEIFLG4, .mintZEIFLG5, .mintZEIFLG6, .mintTNMTNO, .mstrPGMID}
                    ' Count - 2 skips KAISYA and CD. For the first value Count is 2, which names
                    ' TITLE1 (index 0), and for PGMID Count is 15, which names index 13.
                    cmd.Parameters.AddWithValue(mstrLBCNT_COL(cmd.Parameters.Count - 2), If(objValue, ""))
                Next
            End With
            Return cmd
        End Function

        '----------------------------------
        ' ラベルフォーマット
        '----------------------------------
        Public Sub subラベルフォーマット_Clear_All()
            ' Resets all eleven slots, 0 to 10, to zero keys and Nothing Strings.
            Array.Clear(mudtLBFMT, 0, mudtLBFMT.Length)
        End Sub

        ''' <summary>Rows for (mintKaisya, mintTag); -1 when the read fails.</summary>
        Public Function fncLbfmt_CheckCnt() As Integer
            Return fncCount("SELECT COUNT(*) FROM LBFMT" & mstrLBFMT_KEY, "TAG", mintTag)
        End Function

        ''' <summary>Fills mDBTable with the lines of (mintKaisya, mintTag) in order; False when the read fails.</summary>
        Public Function fncラベルフォーマット_get() As Boolean
            Try
                mDBTable = New DataTable
                ' Because of ORDER BY LINE_NO, a missing line shifts the rows after it, so table
                ' row n need not be line n.
                Using cmd As New NpgsqlCommand("SELECT * FROM LBFMT" & mstrLBFMT_KEY & " ORDER BY LINE_NO", mcnnMate), adp As New NpgsqlDataAdapter(cmd)
                    cmd.Parameters.AddWithValue("KAISYA", mintKaisya)
                    cmd.Parameters.AddWithValue("TAG", mintTag)
                    adp.Fill(mDBTable)
                End Using
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        ''' <summary>Inserts line intLine from mudtLBFMT(intLine).</summary>
        Public Function fncラベルフォーマット_新規(ByVal intLine As Integer) As Boolean
            ' intLine must be 0 to 10. The slot is read before fncExecute's Try, so an index
            ' outside the array throws to the caller instead of returning False.
            Return fncExecute(fncLBFMT_Command("INSERT INTO LBFMT (KAISYA, TAG, LINE_NO, " & String.Join(", ", mstrLBFMT_COL) &
                                               ") VALUES (@KAISYA, @TAG, @LINE_NO, @" & String.Join(", @", mstrLBFMT_COL) & ")", intLine))
        End Function

        ''' <summary>Updates line intLine from mudtLBFMT(intLine).</summary>
        Public Function fncラベルフォーマット_変更(ByVal intLine As Integer) As Boolean
            ' Only an existing line changes. A missing line gives False, and nothing is inserted.
            Return fncExecute(fncLBFMT_Command("UPDATE LBFMT SET " & fncSet(mstrLBFMT_COL) & mstrLBFMT_KEY & " AND LINE_NO = @LINE_NO", intLine))
        End Function

        ''' <summary>Deletes every line of mudtLBFMT(0)'s company and tag.</summary>
        Public Function fncラベルフォーマット_削除() As Boolean
            ' Slot 0 supplies the keys. The LINE_NO parameter goes along but is unused, so every
            ' line of the tag is deleted, and the call gives False when none existed.
            Return fncExecute(fncLBFMT_Command("DELETE FROM LBFMT" & mstrLBFMT_KEY, 0))
        End Function

        ' The command with mudtLBFMT(intLine)'s values as parameters (a String left Nothing goes as "").
        Private Function fncLBFMT_Command(ByVal strSQL As String, ByVal intLine As Integer) As NpgsqlCommand
            Dim cmd As New NpgsqlCommand(strSQL, mcnnMate)
            With mudtLBFMT(intLine)
                cmd.Parameters.AddWithValue("KAISYA", .mintKAISYA)
                cmd.Parameters.AddWithValue("TAG", .mintTag)
                cmd.Parameters.AddWithValue("LINE_NO", intLine)
                For Each objValue As Object In {.mstrYOUSI_INFO01, .mstrYOUSI_INFO02, .mstrYOUSI_INFO03, .mstrYOUSI_INFO04, .mstrYOUSI_INFO05, .mstrYOUSI_INFO06,
                                                .mstrFIELD_INFO01, .mstrFIELD_INFO02, .mstrFIELD_INFO03, .mstrFIELD_INFO04, .mstrFIELD_INFO05,
                                                .mstrFIELD_INFO06, .mstrFIELD_INFO07, .mstrFIELD_INFO08, .mstrFIELD_INFO09, .mstrFIELD_INFO10, .mintTNMTNO, .mstrPGMID}
                    ' Count - 3 skips KAISYA, TAG and LINE_NO: the first value gets index 0
                    ' (YOUSI_INFO01), and PGMID, at Count 20, gets index 17.
                    cmd.Parameters.AddWithValue(mstrLBFMT_COL(cmd.Parameters.Count - 3), If(objValue, ""))
                Next
            End With
            Return cmd
        End Function

        '----------------------------------
        ' 共通
        '----------------------------------
        ' "COL = @COL, ..." for an UPDATE
        Private Shared Function fncSet(ByVal strCOL() As String) As String
            ' For example, {"TNMTNO", "PGMID"} gives "TNMTNO = @TNMTNO, PGMID = @PGMID".
            Return String.Join(", ", Array.ConvertAll(strCOL, Function(strName) strName & " = @" & strName))
        End Function

        ' COUNT(*) of strSQL for company mintKaisya and the second key strKey = intKey; -1 when the read fails.
        Private Function fncCount(ByVal strSQL As String, ByVal strKey As String, ByVal intKey As Integer) As Integer
            Try
                Using cmd As New NpgsqlCommand(strSQL, mcnnMate)
                    cmd.Parameters.AddWithValue("KAISYA", mintKaisya)
                    ' strKey must match the second parameter name in strSQL's WHERE: "CD" for
                    ' LBCNT, "TAG" for LBFMT.
                    cmd.Parameters.AddWithValue(strKey, intKey)
                    ' CInt converts the COUNT(*) result, and the Return disposes the command
                    ' through the Using.
                    Return CInt(cmd.ExecuteScalar())
                End Using
            Catch ex As Exception
                ' Any failure lands here, a closed connection included.
                Return -1
            End Try
        End Function

        ' Runs cmd; True when it changed a row.
        Private Shared Function fncExecute(ByVal cmd As NpgsqlCommand) As Boolean
            ' Using disposes the caller-built command even when it fails. A failure and zero
            ' changed rows both give False, so callers cannot tell them apart.
            Try
                Using cmd
                    Return cmd.ExecuteNonQuery() > 0
                End Using
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class
End Namespace
