' STAND-IN: a plain replacement for the controller's OPENcontrol SOAP service, which can't be had
' here. It is no controller: an HttpListener on this machine answering SOAP 1.1 document/literal in
' urn:OPENcontrol (request element X, reply element X-R) for the operations GalteVik's Open_Series
' calls, over one controller's state kept in memory: variables by code, process and index, the
' process data GetNcInfo1 reports, the files PutFile stores, the active program. retval 1 is
' success, 0 failure with ErrClass and ErrNum; any other operation gets a SOAP fault.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Text.RegularExpressions

Namespace OpenControlStandIn

    ''' <summary>
    ''' Serve takes each HTTP request on a background thread and queues it to the thread pool.
    ''' There, Answer parses the SOAP body and runs Handle inside one shared lock, so the
    ''' dictionaries and process records change for one request at a time. SetTools takes the same
    ''' lock from the caller's side, and any exception raised in Answer goes back as an HTTP 500
    ''' fault.
    ''' </summary>
    Public Class OpenControlService
        Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
        Private Shared ReadOnly Oc As XNamespace = "urn:OPENcontrol"
        ' Error classes and numbers as GalteVik's ComCNOsai.what_happened reads them.
        Private Const CNC_CLASS As Integer = 4, PP_HANDLING_ERROR As Integer = 65, PP_NOT_FOUND As Integer = 66
        Private Const INTERFACE_CLASS As Integer = 10, INVALID_PARAMETER As Integer = 4

        Private ReadOnly listener As New HttpListener
        Private ReadOnly lock As New Object
        Private ReadOnly words As New Dictionary(Of String, UShort)
        Private ReadOnly doubles As New Dictionary(Of String, Double)
        Private ReadOnly texts As New Dictionary(Of String, String)
        Private ReadOnly files As New Dictionary(Of String, String)
        Private ReadOnly processes As New Dictionary(Of Integer, ProcessData)

        ''' <summary>What GetNcInfo1 reports of one process; only SetProcessMode, the program
        ''' selection and SetTools change it. Overrides are scaled by 100 (10000 is 100%).</summary>
        Private Class ProcessData
            Public Mode As Byte
            Public Status As Byte = 1
            Public SpeedOv As UShort = 10000, FeedOv As UShort = 10000, RapFeedOv As UShort = 10000, ManFeedOv As UShort = 10000
            Public ActualTool, ProgrTool, RealSpeed, ProgrSpeed, ProgrFeed, RapidFeed, RealFeed As Double
            Public ActualToolOff, ProgrToolOff As UShort
            Public Active As String = ""
        End Class

        ''' <summary>Starts answering on prefix (such as http://localhost:8080/).</summary>
        Public Sub New(ByVal prefix As String)
            listener.Prefixes.Add(prefix)
            listener.Start()
            Dim t As New Threading.Thread(AddressOf Serve)
            t.IsBackground = True
            t.Start()
        End Sub

        Public Sub [Stop]()
            listener.Close()
        End Sub

        ''' <summary>The machine's side: tool <paramref name="programmed"/> is programmed in process
        ''' <paramref name="procNum"/> while tool <paramref name="mounted"/> is in the spindle.</summary>
        Public Sub SetTools(ByVal procNum As Integer, ByVal mounted As Double, ByVal programmed As Double)
            SyncLock lock
                Proc(procNum).ActualTool = mounted
                Proc(procNum).ProgrTool = programmed
            End SyncLock
        End Sub

        Private Sub Serve()
            While listener.IsListening
                Dim ctx As HttpListenerContext
                Try
                    ctx = listener.GetContext()
                Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException
                    Return
                End Try
                Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(ctx))
            End While
        End Sub

        Private Sub Answer(ByVal ctx As HttpListenerContext)
            Dim reply As XElement
            Dim status As Integer = 200
            Try
                Dim request As XElement = XDocument.Load(ctx.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
                SyncLock lock
                    reply = Handle(request)
                End SyncLock
            Catch ex As Exception
                status = 500
                reply = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Client"), New XElement("faultstring", ex.Message))
            End Try
            Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap.NamespaceName), New XElement(Soap + "Body", reply))
            Dim bytes As Byte() = New UTF8Encoding(False).GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & envelope.ToString(SaveOptions.DisableFormatting))
            ctx.Response.StatusCode = status
            ctx.Response.ContentType = "text/xml; charset=utf-8"
            ctx.Response.ContentLength64 = bytes.Length
            ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
            ctx.Response.Close()
        End Sub

        Private Shared Function Text(ByVal req As XElement, ByVal name As String) As String
            Dim e As XElement = req.Element(Oc + name)
            Return If(e Is Nothing, "", e.Value)
        End Function

        Private Shared Function Num(ByVal req As XElement, ByVal name As String) As Integer
            Dim n As Integer
            Integer.TryParse(Text(req, name), n)
            Return n
        End Function

        Private Shared Function Items(ByVal req As XElement, ByVal name As String) As String()
            Dim e As XElement = req.Element(Oc + name)
            If e Is Nothing Then Return New String() {}
            Return e.Elements(Oc + "item").Select(Function(i) i.Value).ToArray()
        End Function

        Private Shared Function Key(ByVal req As XElement, ByVal offset As Integer) As String
            Return Num(req, "Code") & "/" & Num(req, "Process") & "/" & (Num(req, "Index") + offset)
        End Function

        ' The controller's file names: case, doubled bars and the slash direction don't count; a
        ' name without a folder stands in PROGRAMS.
        Private Shared Function FilePath(ByVal name As String) As String
            Dim p As String = name.Replace("/", "\").ToUpperInvariant()
            While p.Contains("\\")
                p = p.Replace("\\", "\")
            End While
            Return If(p.Contains("\"), p, "PROGRAMS\" & p)
        End Function

        Private Function Proc(ByVal n As Integer) As ProcessData
            If Not processes.ContainsKey(n) Then processes(n) = New ProcessData
            Return processes(n)
        End Function

        ' The reply element: retval, then the values, then ErrClass and ErrNum, in that order.
        Private Shared Function Reply(ByVal op As String, ByVal errClass As Integer, ByVal errNum As Integer, ByVal ParamArray values As Object()) As XElement
            Return New XElement(Oc + (op & "-R"), New XElement(Oc + "retval", If(errClass = 0, 1, 0)), values,
                                New XElement(Oc + "ErrClass", errClass), New XElement(Oc + "ErrNum", errNum))
        End Function

        Private Shared Function ItemList(ByVal name As String, ByVal values As IEnumerable(Of Object)) As XElement
            Return New XElement(Oc + name, values.Select(Function(v) New XElement(Oc + "item", v)))
        End Function

        Private Function Handle(ByVal req As XElement) As XElement
            Dim op As String = req.Name.LocalName
            Dim count As Integer = Num(req, "NumVar")
            Select Case op
                Case "BootPhaseEnquiry"
                    Return Reply(op, 0, 0, New XElement(Oc + "Phase", 4))
                Case "ReadVarWord"
                    If count < 1 Then Return Reply(op, INTERFACE_CLASS, INVALID_PARAMETER)
                    Return Reply(op, 0, 0, ItemList("Value", Enumerable.Range(0, count).Select(Function(i) CObj(If(words.ContainsKey(Key(req, i)), words(Key(req, i)), 0US)))))
                Case "WriteVarWord"
                    Dim values As String() = Items(req, "Value")
                    If count < 1 OrElse values.Length < count Then Return Reply(op, INTERFACE_CLASS, INVALID_PARAMETER)
                    For i As Integer = 0 To count - 1
                        words(Key(req, i)) = UShort.Parse(values(i))
                    Next
                    Return Reply(op, 0, 0)
                Case "WriteVarWordBit"
                    Dim bit As Integer = Num(req, "BitIndex")
                    If bit < 0 OrElse bit > 15 Then Return Reply(op, INTERFACE_CLASS, INVALID_PARAMETER)
                    Dim w As Integer = If(words.ContainsKey(Key(req, 0)), words(Key(req, 0)), 0)
                    words(Key(req, 0)) = CUShort(If(Num(req, "BitValue") <> 0, w Or (1 << bit), w And Not (1 << bit)))
                    Return Reply(op, 0, 0)
                Case "ReadVarDouble"
                    If count < 1 Then Return Reply(op, INTERFACE_CLASS, INVALID_PARAMETER)
                    Return Reply(op, 0, 0, ItemList("Value", Enumerable.Range(0, count).Select(Function(i) CObj(If(doubles.ContainsKey(Key(req, i)), doubles(Key(req, i)), 0.0)))))
                Case "WriteVarDouble"
                    Dim values As String() = Items(req, "Value")
                    If count < 1 OrElse values.Length < count Then Return Reply(op, INTERFACE_CLASS, INVALID_PARAMETER)
                    For i As Integer = 0 To count - 1
                        doubles(Key(req, i)) = Xml.XmlConvert.ToDouble(values(i))
                    Next
                    Return Reply(op, 0, 0)
                Case "ReadVarText"
                    Dim t As String = If(texts.ContainsKey(Key(req, 0)), texts(Key(req, 0)), "")
                    Return Reply(op, 0, 0, New XElement(Oc + "Text", Left(t, Num(req, "Size"))))
                Case "WriteVarText"
                    texts(Key(req, 0)) = Left(Text(req, "Text"), Num(req, "Len"))
                    Return Reply(op, 0, 0)
                Case "SetProcessMode"
                    Dim mode As Integer = Num(req, "Mode")
                    If mode < 1 OrElse mode > 7 Then Return Reply(op, INTERFACE_CLASS, INVALID_PARAMETER)
                    Proc(Num(req, "ProcNum")).Mode = CByte(mode)
                    Return Reply(op, 0, 0)
                Case "GetNcInfo1"
                    Return Reply(op, 0, 0, Info(Proc(Num(req, "ProcNum"))))
                Case "PutFile"
                    files(FilePath(Text(req, "PathName"))) = Text(req, "Data")
                    Return Reply(op, 0, 0)
                Case "SelectPartProgramFromDrive"
                    Dim name As String = FilePath(Text(req, "PPName"))
                    If Not files.ContainsKey(name) Then Return Reply(op, CNC_CLASS, PP_NOT_FOUND)
                    Proc(Num(req, "ProcNum")).Active = name
                    Return Reply(op, 0, 0)
                Case "GetActivePartProgram"
                    Return Reply(op, 0, 0, New XElement(Oc + "Level", 0), New XElement(Oc + "Main", Proc(Num(req, "ProcNum")).Active), New XElement(Oc + "Sub", ""))
                Case "GetOffsetTabRecordII"
                    If Num(req, "RecordNum") < 1 Then Return Reply(op, INTERFACE_CLASS, INVALID_PARAMETER)
                    Dim value As Func(Of XElement) = Function() New XElement(Oc + "item", New XElement(Oc + "ValOrig", 0.0), New XElement(Oc + "MaxChangeVal", 0.0), New XElement(Oc + "ActChangeVal", 0.0))
                    Return Reply(op, 0, 0, New XElement(Oc + "RecordBuff", New XElement(Oc + "LenVal", value()), New XElement(Oc + "DiaVal", value()),
                                                        New XElement(Oc + "Orient", 0), New XElement(Oc + "ExternType", 0), New XElement(Oc + "ExternInd", 0)))
                Case "ReadPartProgramMsg", "GetPartProgramLines"
                    Dim active As String = Proc(Num(req, "ProcNum")).Active
                    If active = "" Then Return Reply(op, CNC_CLASS, PP_HANDLING_ERROR)
                    Dim program As String = files(active)
                    If op = "ReadPartProgramMsg" Then
                        Dim m As Match = Regex.Match(program, "\(\s*DIS\s*,\s*""([^""]*)""\s*\)", RegexOptions.IgnoreCase)
                        Return Reply(op, 0, 0, New XElement(Oc + "PartProgramMsg", If(m.Success, m.Groups(1).Value, "")))
                    End If
                    Dim lines As String() = program.Replace(vbCr, "").Split(CChar(vbLf))
                    Return Reply(op, 0, 0, Enumerable.Range(1, 8).Select(Function(i) New XElement(Oc + ("PPLine" & i), If(i <= lines.Length, lines(i - 1), ""))))
            End Select
            Throw New NotSupportedException("The OPENcontrol stand-in doesn't serve " & op & ".")
        End Function

        Private Shared Function Info(ByVal p As ProcessData) As XElement
            Dim fields As Object() = {"status", p.Status, "substatus", 0, "mode-select", p.Mode, "jog-dir", 0, "speed-ov", p.SpeedOv,
                "feed-ov", p.FeedOv, "rap-feed-ov", p.RapFeedOv, "man-feed-ov", p.ManFeedOv, "jog-incr", 0.0, "num-ax-sel", 0,
                "ax-sel", "", "actual-tool", p.ActualTool, "progr-tool", p.ProgrTool, "actual-tool-off", p.ActualToolOff,
                "progr-tool-off", p.ProgrToolOff, "real-speed", p.RealSpeed, "progr-speed", p.ProgrSpeed, "progr-feed", p.ProgrFeed,
                "rapid-feed", p.RapidFeed, "real-feed", p.RealFeed, "feed-mis-unit", 0, "main-progr-name", p.Active, "dry-run", 0,
                "rapid-override", 0, "disable-slashed-blk", 0, "optional-stop", 0, "force-rapid-feed", 0, "auto-jog-ret", 0,
                "block-retrace", 0, "last-nc-error", 0, "free", ""}
            Return New XElement(Oc + "GetInfo", Enumerable.Range(0, fields.Length \ 2).Select(Function(i) New XElement(Oc + CStr(fields(2 * i)), fields(2 * i + 1))))
        End Function
    End Class

    Module Program
        ''' <summary>Runs the stand-in until the process is stopped: OpenControlService [prefix].</summary>
        Sub Main(ByVal args As String())
            Dim prefix As String = If(args.Length > 0, args(0), "http://localhost:8080/")
            Dim service As New OpenControlService(prefix)
            Console.WriteLine("OPENcontrol stand-in answering on " & prefix)
            Threading.Thread.Sleep(Threading.Timeout.Infinite)
        End Sub
    End Module

End Namespace
