' STAND-IN: a plain replacement for the controller vendor's CndexLink .NET library, which can't be
' had here, with only the members that GalteVik's ComCNOsai calls. It is no link to a controller:
' it keeps one controller's state in this process (shared by every Cndex): sessions, variables,
' tables, process mode and status, and the controller's part-program store. Calls answer nonzero
' on success and zero on failure, with ErrClass and ErrNum set.
Imports System.Text.RegularExpressions

Namespace CndexLinkDotNet

    Public Class Cndex

        Public Structure GETINFO1DATA
            Dim status, substatus, mode_select, jog_dir As Byte
            Dim speed_ov, feed_ov, rap_feed_ov, man_feed_ov As UShort
            Dim jog_incr As Double
            Dim num_ax_sel As Byte
            Dim ax_sel() As Byte
            Dim actual_tool, progr_tool As Double
            Dim actual_tool_off, progr_tool_off As UShort
            Dim real_speed, progr_speed, progr_feed, rapid_feed, real_feed As Double
            Dim feed_mis_unit As UShort
            Dim main_progr_name() As Byte
            Dim dry_run, rapid_override, disable_slashed_blk, optional_stop, force_rapid_feed, auto_jog_ret, block_retrace As Byte
            Dim last_nc_error As UShort
        End Structure

        Public Structure GETINFO2DATA
            Dim StatusWord As Short
        End Structure

        Public Structure PROCDATA
            Dim Mode, Status, SubStatus As Short
        End Structure

        Public Structure GETINTDATA
            Dim AxisName, Mode As Byte
            Dim Position, TotalOffset As Double
        End Structure

        Public Structure USER_TABLE
            Dim user1, user2, user3, user4 As Double
        End Structure

        Public Structure OFFSET_TABLE
            Dim tactl1, tdiameter, tcacdiam As Double
        End Structure

        ' Error classes and numbers, as ComCNOsai.what_happened reads them.
        Private Const SESSION_CLASS As Integer = 3, SESSION_CLOSED As Integer = 10, NO_CALLNAME As Integer = 20
        Private Const CNC_CLASS As Integer = 4, PP_HANDLING_ERROR As Integer = 65, PP_NOT_FOUND As Integer = 66
        Private Const LOGFS_CLASS As Integer = 6, FILE_NOT_FOUND As Integer = 2
        Private Const INTERFACE_CLASS As Integer = 10, INVALID_PARAMETER As Integer = 4
        Private Const IDLE As Short = 1, CYCLE As Short = 2

        Private Shared ReadOnly Lock As New Object
        Private Shared ReadOnly Sessions As New Dictionary(Of Short, String)
        Private Shared NextSession As Short = 1
        Private Shared ReadOnly Words As New Dictionary(Of String, Short)
        Private Shared ReadOnly Doubles As New Dictionary(Of String, Double)
        Private Shared ReadOnly Texts As New Dictionary(Of String, String)
        Private Shared ReadOnly UserTable As New Dictionary(Of Short, USER_TABLE)
        Private Shared ReadOnly OffsetTable As New Dictionary(Of Short, OFFSET_TABLE)
        Private Shared ReadOnly Store As New Dictionary(Of String, Byte())(StringComparer.OrdinalIgnoreCase)
        Private Shared ReadOnly Mode As New Dictionary(Of Short, Short)
        Private Shared ReadOnly Status As New Dictionary(Of Short, Short)
        Private Shared ReadOnly Active As New Dictionary(Of Short, String)
        Private Shared ReadOnly DisMsg As New Dictionary(Of Short, String)

        Private Shared Function Fail(ByVal cls As Integer, ByVal num As Integer, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            ErrClass = cls
            ErrNum = num
            Return 0
        End Function

        Private Shared Function Ok(ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            ErrClass = 0
            ErrNum = 0
            Return 1
        End Function

        Private Shared Function Open(ByVal session As Short) As Boolean
            Return Sessions.ContainsKey(session)
        End Function

        Private Shared Function Key(ByVal code As Short, ByVal proc As Short, ByVal index As Integer) As String
            Return code & "/" & proc & "/" & index
        End Function

        Private Shared Function Get2(Of T)(ByVal d As Dictionary(Of Short, T), ByVal k As Short, ByVal def As T) As T
            Dim v As T = def
            If d.TryGetValue(k, v) Then Return v
            Return def
        End Function

        ' The first (DIS,"text") block of a program or MDI string, or Nothing.
        Private Shared Function FindDis(ByVal text As String) As String
            Dim m As Match = Regex.Match(text, "\(\s*DIS\s*,\s*""([^""]*)""\s*\)", RegexOptions.IgnoreCase)
            If m.Success Then Return m.Groups(1).Value
            Return Nothing
        End Function

        Public Function OpenSession_C(ByVal name As String, ByRef session As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If String.IsNullOrEmpty(name) Then Return Fail(SESSION_CLASS, NO_CALLNAME, ErrClass, ErrNum)
                session = NextSession
                NextSession += 1S
                Sessions(session) = name
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function CloseSession_C(ByVal session As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Sessions.Remove(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function BootPhaseEnquiry_C(ByVal session As Short, ByRef phase As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                phase = 4
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        ' Moves num values between an array and one kind of variable, from index on.
        Private Shared Function Move(Of T)(ByVal store As Dictionary(Of String, T), ByVal toStore As Boolean, ByVal session As Short, ByVal code As Short, ByVal proc As Short, ByVal index As Integer, ByVal num As Short, ByVal values() As T, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If values Is Nothing OrElse num < 1 OrElse num > values.Length Then Return Fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum)
                For i As Integer = 0 To num - 1
                    If toStore Then
                        store(Key(code, proc, index + i)) = values(i)
                    Else
                        values(i) = Nothing
                        store.TryGetValue(Key(code, proc, index + i), values(i))
                    End If
                Next
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function ReadVarWord_C(ByVal session As Short, ByVal code As Short, ByVal proc As Short, ByVal index As Integer, ByVal num As Short, ByVal values() As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            Return Move(Words, False, session, code, proc, index, num, values, ErrClass, ErrNum)
        End Function

        Public Function WriteVarWord_C(ByVal session As Short, ByVal code As Short, ByVal proc As Short, ByVal index As Integer, ByVal num As Short, ByVal values() As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            Return Move(Words, True, session, code, proc, index, num, values, ErrClass, ErrNum)
        End Function

        ' Sets (value nonzero) or clears bit 'bit' of one word.
        Public Function WriteVarWordBit_C(ByVal session As Short, ByVal code As Short, ByVal proc As Short, ByVal index As Integer, ByVal bit As Short, ByVal value As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If bit < 0 OrElse bit > 15 Then Return Fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum)
                Dim k As String = Key(code, proc, index)
                Dim w As Short = 0
                Words.TryGetValue(k, w)
                Dim mask As Integer = 1 << bit
                Dim n As Integer = If(value <> 0, (w And &HFFFF) Or mask, (w And &HFFFF) And Not mask)
                Words(k) = CShort(If(n > Short.MaxValue, n - 65536, n))
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function ReadVarDouble_C(ByVal session As Short, ByVal code As Short, ByVal proc As Short, ByVal index As Integer, ByVal num As Short, ByVal values() As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            Return Move(Doubles, False, session, code, proc, index, num, values, ErrClass, ErrNum)
        End Function

        Public Function WriteVarDouble_C(ByVal session As Short, ByVal code As Short, ByVal proc As Short, ByVal index As Integer, ByVal num As Short, ByVal values() As Double, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            Return Move(Doubles, True, session, code, proc, index, num, values, ErrClass, ErrNum)
        End Function

        Public Function ReadVarText_C(ByVal session As Short, ByVal code As Short, ByVal proc As Short, ByVal index As Integer, ByVal numChars As Integer, ByRef text As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If numChars < 0 Then Return Fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum)
                Dim t As String = ""
                Texts.TryGetValue(Key(code, proc, index), t)
                text = If(t.Length > numChars, t.Substring(0, numChars), t)
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function WriteVarText_C(ByVal session As Short, ByVal code As Short, ByVal proc As Short, ByVal index As Integer, ByVal numChars As Integer, ByVal text As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If numChars < 0 OrElse text Is Nothing Then Return Fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum)
                Texts(Key(code, proc, index)) = If(text.Length > numChars, text.Substring(0, numChars), text)
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function GetUserTabRecord_C(ByVal session As Short, ByVal record As Short, ByRef rec As USER_TABLE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If record < 1 Then Return Fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum)
                rec = Get2(UserTable, record, New USER_TABLE)
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function SetUserTabRecord_C(ByVal session As Short, ByVal record As Short, ByRef rec As USER_TABLE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If record < 1 Then Return Fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum)
                UserTable(record) = rec
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function GetOffsetTabRecord_C(ByVal session As Short, ByVal record As Short, ByRef rec As OFFSET_TABLE, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If record < 1 Then Return Fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum)
                rec = Get2(OffsetTable, record, New OFFSET_TABLE)
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function ReadWarningMsg_C(ByVal session As Short, ByRef text As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                text = ""
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function ReadPartProgramMsg_C(ByVal session As Short, ByVal proc As Short, ByRef msg As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                msg = Get2(DisMsg, proc, "")
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function SetProcessMode_C(ByVal session As Short, ByVal proc As Short, ByVal newMode As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If newMode < 1 OrElse newMode > 7 Then Return Fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum)
                Mode(proc) = newMode
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function GetProcessStatus_C(ByVal session As Short, ByVal proc As Short, ByRef data As PROCDATA, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                data.Mode = Get2(Mode, proc, 0S)
                data.Status = Get2(Status, proc, IDLE)
                data.SubStatus = 0
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function GetNcInfo1_C(ByVal session As Short, ByVal proc As Short, ByRef info As GETINFO1DATA, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                info.mode_select = CByte(Get2(Mode, proc, 0S))
                info.status = CByte(Get2(Status, proc, IDLE))
                info.main_progr_name = Text.Encoding.ASCII.GetBytes(Get2(Active, proc, ""))
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function GetNcInfo2_C(ByVal session As Short, ByVal proc As Short, ByRef info As GETINFO2DATA, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                info.StatusWord = Get2(Mode, proc, 0S)
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        ' Answers the named axis (an ASCII letter). Nothing moves the axes of this stand-in, so
        ' every axis stands at 0.
        Public Function GetAxesPosition_C(ByVal session As Short, ByVal proc As Short, ByVal axisName As Byte, ByVal typeCoord As Short, ByVal num As Short, ByRef data() As GETINTDATA, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If num < 1 OrElse typeCoord < 1 OrElse typeCoord > 4 Then Return Fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum)
                If data Is Nothing OrElse data.Length < num Then ReDim Preserve data(num - 1)
                data(0).AxisName = axisName
                data(0).Mode = CByte(typeCoord)
                data(0).Position = 0
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        ''' <summary>
        ''' Copies a file between two logical drives: a folder of this machine, or the controller's
        ''' program store, which is what a drive that is no folder here (the controller's name)
        ''' stands for. No session is needed. Returns the bytes copied.
        ''' </summary>
        Public Function LogFSTransferFileW_C(ByVal srcDrive As String, ByVal srcFile As String, ByVal dstDrive As String, ByVal dstFile As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Integer
            SyncLock Lock
                Dim data As Byte() = Nothing
                Try
                    If Directory.Exists(srcDrive) Then
                        data = File.ReadAllBytes(Path.Combine(srcDrive, srcFile))
                    ElseIf Not Store.TryGetValue(srcFile, data) Then
                        Return Fail(LOGFS_CLASS, FILE_NOT_FOUND, ErrClass, ErrNum)
                    End If
                    If Directory.Exists(dstDrive) Then
                        File.WriteAllBytes(Path.Combine(dstDrive, dstFile), data)
                    Else
                        Store(dstFile) = data
                    End If
                Catch ex As IOException
                    Return Fail(LOGFS_CLASS, FILE_NOT_FOUND, ErrClass, ErrNum)
                End Try
                Ok(ErrClass, ErrNum)
                Return data.Length
            End SyncLock
        End Function

        Public Function LogFSGetNumDrive_C(ByVal session As Short, ByRef maxDrive As Integer, ByRef curDrive As Integer, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                maxDrive = 1
                curDrive = 1
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function LogFSRemoveFile_C(ByVal session As Short, ByVal pathName As String, ByVal fileName As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If Not Store.Remove(fileName) Then Return Fail(LOGFS_CLASS, FILE_NOT_FOUND, ErrClass, ErrNum)
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function SelectPartProgram_C(ByVal session As Short, ByVal proc As Short, ByVal name As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If name Is Nothing OrElse Not Store.ContainsKey(name) Then Return Fail(CNC_CLASS, PP_NOT_FOUND, ErrClass, ErrNum)
                Active(proc) = name.ToUpperInvariant()
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function GetActivePartProgram_C(ByVal session As Short, ByVal proc As Short, ByVal main As Short, ByRef fullName As String, ByRef progName As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                fullName = Get2(Active, proc, "")
                progName = Path.GetFileNameWithoutExtension(fullName)
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        ' Starts the active program: the process goes into CYCLE and the program's DIS block, if
        ' any, becomes the part-program message.
        Public Function Cycle_C(ByVal session As Short, ByVal proc As Short, ByVal cmd As Short, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                Dim name As String = Get2(Active, proc, "")
                If name = "" Then Return Fail(CNC_CLASS, PP_HANDLING_ERROR, ErrClass, ErrNum)
                Status(proc) = CYCLE
                Dim dis As String = FindDis(Text.Encoding.ASCII.GetString(Store(name)))
                If dis IsNot Nothing Then DisMsg(proc) = dis
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

        Public Function SetMdiString_C(ByVal session As Short, ByVal proc As Short, ByVal text As String, ByRef ErrClass As Integer, ByRef ErrNum As Integer) As Short
            SyncLock Lock
                If Not Open(session) Then Return Fail(SESSION_CLASS, SESSION_CLOSED, ErrClass, ErrNum)
                If String.IsNullOrEmpty(text) Then Return Fail(INTERFACE_CLASS, INVALID_PARAMETER, ErrClass, ErrNum)
                Dim dis As String = FindDis(text)
                If dis IsNot Nothing Then DisMsg(proc) = dis
                Return Ok(ErrClass, ErrNum)
            End SyncLock
        End Function

    End Class

End Namespace
