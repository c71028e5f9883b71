' Wraps a remote SOAP service in typed methods for file hashing, chunked and whole-file uploads,
' update-file download, table synchronisation, event logging, login and logout, and lookups that
' return DataSets. Every operation packs its arguments into an object array in declared parameter
' order and passes it, together with the operation name, to the inherited Invoke or BeginInvoke.
' The framework then uses reflection to find the method of that name and reads its SOAP attributes
' to build the envelope. Each function casts the first element of the returned array to its
' declared type. Apart from Url, which the constructor sets, the class holds no state, so timeout,
' credentials and similar settings on an instance apply to all of its calls.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace hu.caltavik.mitenia
    
    ''' <summary>
    ''' Client proxy for the MiteniaServiceSoap binding. Each operation comes in three forms: a
    ''' blocking call, and a Begin/End pair for asynchronous use. The binding name and namespace
    ''' here must match the service description, or the server will not recognise the requests.
    ''' DebuggerStepThrough makes the debugger step over these members. DesignerCategory("code")
    ''' makes the IDE open this file as code rather than in a designer.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="MiteniaServiceSoap", [Namespace]:="http://mitenia.example/mitenia/MiteniaService")>  _
    Public Class MiteniaService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each new instance points at the fixed HTTPS endpoint. A caller can assign Url afterwards
        ''' to target another server, and each request uses whatever Url holds when that request is
        ''' made.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first and sets up the inherited protocol defaults, such as
            ' the timeout. Url is assigned only after that, so the value set here is the one that
            ' stays.
            MyBase.New
            Me.Url = "https://mitenia.example/mitenia/MiteniaService.asmx"
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style wraps the request in an element named after the
        ''' operation, with one child element per parameter, in the request namespace. Each
        ''' SOAPAction in this class is the binding namespace followed by the operation name, so a
        ''' renamed server method needs both strings changed together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/GetFileSHA1Hash", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFileSHA1Hash(ByVal passphrase As String, ByVal filename As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            ' The string "GetFileSHA1Hash" must match this method's own name, because Invoke finds
            ' the SOAP attribute above through reflection on that name. The array order must
            ' follow the parameter list, so passphrase comes first and filename second.
            Dim results() As Object = Me.Invoke("GetFileSHA1Hash", New Object() {passphrase, filename})
            ' results(0) carries the return value, and any later elements would be out or ByRef
            ' parameters, of which this operation has none. When the response has no hash element,
            ' the cast yields Nothing rather than an empty array.
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Returns at once, without waiting for the HTTP exchange. When the call completes, the
        ''' callback receives the IAsyncResult, and that object's AsyncState holds the asyncState
        ''' passed here, so a caller can tell concurrent hash requests apart.
        ''' </summary>
        Public Function BeginGetFileSHA1Hash(ByVal passphrase As String, ByVal filename As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetFileSHA1Hash", New Object() {passphrase, filename}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks if the call has not finished yet. A SOAP fault or transport error from the
        ''' request is raised here rather than from BeginGetFileSHA1Hash, so each Begin call needs
        ''' exactly one End call to get the outcome.
        ''' </summary>
        Public Function EndGetFileSHA1Hash(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' The DataSet travels with its own inline schema. The tables and columns a caller finds
        ''' are therefore the ones the server sent, not ones fixed by this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/GetUploadedFiles", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUploadedFiles(ByVal passphrase As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetUploadedFiles", New Object() {passphrase})
            ' A response without a DataSet element casts to Nothing, so callers should test for
            ' Nothing before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Only the passphrase is sent, and the DataSet becomes available through
        ''' EndGetUploadedFiles once the callback fires.
        ''' </summary>
        Public Function BeginGetUploadedFiles(ByVal passphrase As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetUploadedFiles", New Object() {passphrase}, callback, asyncState)
        End Function
        
        Public Function EndGetUploadedFiles(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Both the chunk and the crc are sent as base64 text, which turns every 3 bytes into 4
        ''' characters. A 3000-byte chunk therefore takes 4000 characters of the envelope.
        ''' chunk_size is a separate argument and is not derived from chunk.Length, so the caller
        ''' must set it consistently.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/UploadFileChunk", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadFileChunk(ByVal passphrase As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal chunk() As Byte, ByVal chunk_size As Integer, ByVal filename As String, ByVal IsLast As Boolean, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal crc() As Byte) As Byte
            ' The proxy keeps no upload state between calls. Chunk order, the filename that ties
            ' the chunks together and the IsLast flag on the final piece are all up to the caller,
            ' and each chunk goes as its own HTTP request.
            Dim results() As Object = Me.Invoke("UploadFileChunk", New Object() {passphrase, chunk, chunk_size, filename, IsLast, crc})
            ' The result is a single Byte status. If the server returns no value, VB converts
            ' Nothing to 0, so 0 cannot tell a missing value apart from a returned zero.
            Return CType(results(0),Byte)
        End Function
        
        ''' <summary>
        ''' Chunks sent this way can be in flight at the same time. The proxy itself does nothing to
        ''' keep them in order, so a caller that needs ordering waits for EndUploadFileChunk before
        ''' starting the next chunk.
        ''' </summary>
        Public Function BeginUploadFileChunk(ByVal passphrase As String, ByVal chunk() As Byte, ByVal chunk_size As Integer, ByVal filename As String, ByVal IsLast As Boolean, ByVal crc() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UploadFileChunk", New Object() {passphrase, chunk, chunk_size, filename, IsLast, crc}, callback, asyncState)
        End Function
        
        Public Function EndUploadFileChunk(ByVal asyncResult As System.IAsyncResult) As Byte
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte)
        End Function
        
        ''' <summary>
        ''' This is a Sub with no return value. The server reports failure only through a SOAP
        ''' fault, which surfaces here as an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/DeleteUpdateFile", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteUpdateFile(ByVal passphrase As String, ByVal filename As String)
            ' Invoke still returns a results array, but that array is discarded because the
            ' operation declares no return value.
            Me.Invoke("DeleteUpdateFile", New Object() {passphrase, filename})
        End Sub
        
        Public Function BeginDeleteUpdateFile(ByVal passphrase As String, ByVal filename As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("DeleteUpdateFile", New Object() {passphrase, filename}, callback, asyncState)
        End Function
        
        Public Sub EndDeleteUpdateFile(ByVal asyncResult As System.IAsyncResult)
            ' Calling this is still needed even though there is no result. Without it, an
            ' exception from the delete would never be observed.
            Me.EndInvoke(asyncResult)
        End Sub
        
        ''' <summary>
        ''' The whole file goes in one request, unlike the chunked path. A 3,000,000-byte file
        ''' becomes about 4,000,000 base64 characters in memory and on the wire, which can exceed a
        ''' request size limit that chunks stay under.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/UploadUpdateFile", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadUpdateFile(ByVal passphrase As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal fs() As Byte, ByVal filename As String) As Integer
            Dim results() As Object = Me.Invoke("UploadUpdateFile", New Object() {passphrase, fs, filename})
            ' The Integer result comes straight from the server. A missing value converts to 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' fs is read when the request is serialised. Changing the array before EndUploadUpdateFile
        ''' returns can therefore affect what is sent.
        ''' </summary>
        Public Function BeginUploadUpdateFile(ByVal passphrase As String, ByVal fs() As Byte, ByVal filename As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UploadUpdateFile", New Object() {passphrase, fs, filename}, callback, asyncState)
        End Function
        
        Public Function EndUploadUpdateFile(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Sends a passphrase and a free-text message and returns the server's Boolean. A missing
        ''' value reads as False, so it looks the same as an explicit refusal.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/NotifyActiveAgents", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NotifyActiveAgents(ByVal passphrase As String, ByVal m As String) As Boolean
            Dim results() As Object = Me.Invoke("NotifyActiveAgents", New Object() {passphrase, m})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginNotifyActiveAgents(ByVal passphrase As String, ByVal m As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("NotifyActiveAgents", New Object() {passphrase, m}, callback, asyncState)
        End Function
        
        Public Function EndNotifyActiveAgents(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Unlike most file operations here, this one sends only the filename, with no passphrase.
        ''' The entire file comes back as one base64 payload and is held in memory as a single Byte
        ''' array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/GetUpdateFile", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpdateFile(ByVal filename As String) As <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> Byte()
            Dim results() As Object = Me.Invoke("GetUpdateFile", New Object() {filename})
            ' If the server returns no element, the result is Nothing. Callers that write the
            ' bytes to disk must check for that before using Length.
            Return CType(results(0),Byte())
        End Function
        
        Public Function BeginGetUpdateFile(ByVal filename As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetUpdateFile", New Object() {filename}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Like the synchronous form, the result holds the whole file at once, so a large file is
        ''' fully buffered before this method returns.
        ''' </summary>
        Public Function EndGetUpdateFile(ByVal asyncResult As System.IAsyncResult) As Byte()
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Byte())
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns a DataSet whose layout is defined by the schema the
        ''' server sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/GetUpdatesStart", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUpdatesStart() As System.Data.DataSet
            ' New Object(-1) {} creates an array with zero elements, since the upper bound -1
            ' leaves it empty. Invoke needs an array even when the operation has no parameters, so
            ' Nothing cannot be passed here.
            Dim results() As Object = Me.Invoke("GetUpdatesStart", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginGetUpdatesStart(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetUpdatesStart", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetUpdatesStart(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' tablename and ts_Field are sent as plain strings and are not checked on this side. The
        ''' names pair this call with SyncTableEnd, but the proxy does not enforce any order between
        ''' them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/SyncTableStart", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SyncTableStart(ByVal tablename As String, ByVal ts_Field As String) As System.Data.DataSet
            ' tablename goes first and ts_Field second. Swapping them changes which child element
            ' each value lands in.
            Dim results() As Object = Me.Invoke("SyncTableStart", New Object() {tablename, ts_Field})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginSyncTableStart(ByVal tablename As String, ByVal ts_Field As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SyncTableStart", New Object() {tablename, ts_Field}, callback, asyncState)
        End Function
        
        Public Function EndSyncTableStart(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Reports the outcome of a synchronisation to the server. It sends a success flag, a
        ''' received record count and an error string, which can carry Nothing when there is no
        ''' error, and returns an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/SyncTableEnd", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SyncTableEnd(ByVal tablename As String, ByVal success As Boolean, ByVal received_recs As Integer, ByVal remoteErrorStr As String) As Integer
            ' All four values go in declared order. For example, after a run that received 120
            ' records, the call passes tablename, True, 120 and the error text.
            Dim results() As Object = Me.Invoke("SyncTableEnd", New Object() {tablename, success, received_recs, remoteErrorStr})
            Return CType(results(0),Integer)
        End Function
        
        Public Function BeginSyncTableEnd(ByVal tablename As String, ByVal success As Boolean, ByVal received_recs As Integer, ByVal remoteErrorStr As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("SyncTableEnd", New Object() {tablename, success, received_recs, remoteErrorStr}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault raised by the server is thrown here. An Integer comes back only when the call
        ''' succeeds.
        ''' </summary>
        Public Function EndSyncTableEnd(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' EventType is a plain Integer and no enumeration is defined in this proxy. The caller
        ''' must use codes the server understands.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/LogEvent", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogEvent(ByVal EventType As Integer, ByVal msg As String) As Boolean
            Dim results() As Object = Me.Invoke("LogEvent", New Object() {EventType, msg})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginLogEvent(ByVal EventType As Integer, ByVal msg As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Sending a log event this way lets a caller log without blocking. The event is only
            ' confirmed once EndLogEvent returns True.
            Return Me.BeginInvoke("LogEvent", New Object() {EventType, msg}, callback, asyncState)
        End Function
        
        Public Function EndLogEvent(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' The whole DataSet, including its schema and row data, is serialised into the request.
        ''' Request size grows with the number of rows, and no batching happens here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/UploadTable", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadTable(ByVal ds As System.Data.DataSet) As Integer
            Dim results() As Object = Me.Invoke("UploadTable", New Object() {ds})
            ' The Integer result is whatever the server returns for the upload. A missing value
            ' converts to 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Function BeginUploadTable(ByVal ds As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UploadTable", New Object() {ds}, callback, asyncState)
        End Function
        
        Public Function EndUploadTable(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Takes a table name and returns a DataSet built on the server. The tables and columns a
        ''' caller finds come from the schema that arrives with it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/GetUploadedUniIds", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUploadedUniIds(ByVal tablename As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetUploadedUniIds", New Object() {tablename})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginGetUploadedUniIds(ByVal tablename As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetUploadedUniIds", New Object() {tablename}, callback, asyncState)
        End Function
        
        Public Function EndGetUploadedUniIds(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends a DataSet named Tables and gets back only a Boolean, so the caller learns about
        ''' failure either through False or through a fault raised as an exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/GenerateServices", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateServices(ByVal Tables As System.Data.DataSet) As Boolean
            Dim results() As Object = Me.Invoke("GenerateServices", New Object() {Tables})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginGenerateServices(ByVal Tables As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GenerateServices", New Object() {Tables}, callback, asyncState)
        End Function
        
        Public Function EndGenerateServices(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' A DataSet goes up and a different DataSet comes back. The two are separate objects, and
        ''' changes to centerDS after the call do not affect the result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/RegisterOnliner", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function RegisterOnliner(ByVal centerDS As System.Data.DataSet) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("RegisterOnliner", New Object() {centerDS})
            ' The returned DataSet is deserialised fresh from the response and cast. Without a
            ' response element it is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginRegisterOnliner(ByVal centerDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("RegisterOnliner", New Object() {centerDS}, callback, asyncState)
        End Function
        
        Public Function EndRegisterOnliner(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns a String. If the server tracks the login from ClientLogin
        ''' through a session cookie, CookieContainer must be set on the instance, because this
        ''' proxy does not keep cookies between calls by default.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/Logout", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Logout() As String
            Dim results() As Object = Me.Invoke("Logout", New Object(-1) {})
            ' A missing string element comes back as Nothing, not as an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Function BeginLogout(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Logout", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndLogout(ByVal asyncResult As System.IAsyncResult) As String
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' machine_id and miteniaCenterId are sent as they are, while login and password are Byte
        ''' arrays sent as base64Binary. Whatever byte form the caller builds is passed unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/ClientLogin", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ClientLogin(ByVal machine_id As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal login() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal password() As Byte, ByVal miteniaCenterId As Integer) As Boolean
            ' The order is machine_id, login, password, miteniaCenterId, as the parameter list
            ' declares. Swapping login and password would still serialise, because both are Byte
            ' arrays.
            Dim results() As Object = Me.Invoke("ClientLogin", New Object() {machine_id, login, password, miteniaCenterId})
            Return CType(results(0),Boolean)
        End Function
        
        Public Function BeginClientLogin(ByVal machine_id As String, ByVal login() As Byte, ByVal password() As Byte, ByVal miteniaCenterId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ClientLogin", New Object() {machine_id, login, password, miteniaCenterId}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' A False result and a fault are different outcomes. False arrives as a normal return
        ''' value, while a fault is thrown from this call.
        ''' </summary>
        Public Function EndClientLogin(ByVal asyncResult As System.IAsyncResult) As Boolean
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns an Integer from the server. A missing value converts to
        ''' 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/UpdateTimer", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateTimer() As Integer
            Dim results() As Object = Me.Invoke("UpdateTimer", New Object(-1) {})
            Return CType(results(0),Integer)
        End Function
        
        Public Function BeginUpdateTimer(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateTimer", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndUpdateTimer(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Takes no arguments and returns a DataSet built from the server's schema. A caller should
        ''' check it for Nothing and for the tables it expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/UpdateSyncDS", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateSyncDS() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("UpdateSyncDS", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginUpdateSyncDS(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("UpdateSyncDS", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndUpdateSyncDS(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' An XmlNode parameter is written into the request as literal XML inside its element, not
        ''' as escaped text. The node must therefore be well formed, because it becomes part of the
        ''' envelope.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/Netbook_ImportXML", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Netbook_ImportXML(ByVal XmlData As System.Xml.XmlNode) As Integer
            Dim results() As Object = Me.Invoke("Netbook_ImportXML", New Object() {XmlData})
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' XmlData is serialised when the request is built. Changing the node while the call is in
        ''' flight may change what is sent.
        ''' </summary>
        Public Function BeginNetbook_ImportXML(ByVal XmlData As System.Xml.XmlNode, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("Netbook_ImportXML", New Object() {XmlData}, callback, asyncState)
        End Function
        
        Public Function EndNetbook_ImportXML(ByVal asyncResult As System.IAsyncResult) As Integer
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' The server's date and time come back as an xsd:dateTime and are cast to Date. A missing
        ''' value becomes the default Date rather than Nothing, because Date is a value type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/GetMiteniaDate", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMiteniaDate() As Date
            Dim results() As Object = Me.Invoke("GetMiteniaDate", New Object(-1) {})
            Return CType(results(0),Date)
        End Function
        
        Public Function BeginGetMiteniaDate(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetMiteniaDate", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetMiteniaDate(ByVal asyncResult As System.IAsyncResult) As Date
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),Date)
        End Function
        
        ''' <summary>
        ''' Six arguments in fixed order: two Integer ids, two Date bounds and two Short filter
        ''' codes. Short values are serialised as xsd:short, so a code must fit in the range -32768
        ''' to 32767.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/GetServices", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetServices(ByVal trag_UniId As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal Program_UniId As Integer, ByVal ServiceFilterType As Short, ByVal DateFilterType As Short) As System.Data.DataSet
            ' DateFrom and DateTo sit next to each other. Passing them in the wrong order still
            ' serialises, because both are Date values, and nothing on this side checks that
            ' DateFrom comes before DateTo.
            Dim results() As Object = Me.Invoke("GetServices", New Object() {trag_UniId, DateFrom, DateTo, Program_UniId, ServiceFilterType, DateFilterType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginGetServices(ByVal trag_UniId As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal Program_UniId As Integer, ByVal ServiceFilterType As Short, ByVal DateFilterType As Short, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The same six arguments in the same order as GetServices, followed by the callback
            ' and state required by the asynchronous pattern.
            Return Me.BeginInvoke("GetServices", New Object() {trag_UniId, DateFrom, DateTo, Program_UniId, ServiceFilterType, DateFilterType}, callback, asyncState)
        End Function
        
        Public Function EndGetServices(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/GetCatalogProgram", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCatalogProgram() As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetCatalogProgram", New Object(-1) {})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginGetCatalogProgram(ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetCatalogProgram", New Object(-1) {}, callback, asyncState)
        End Function
        
        Public Function EndGetCatalogProgram(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' The string array TurnTransGroupId is serialised as a sequence of child elements, one per
        ''' item. An empty array sends an empty element, and Nothing may leave the element out
        ''' entirely.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/GetTransportStages", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransportStages(ByVal trag_UniId As Integer, ByVal TurnTransGroupId() As String, ByVal OnlyTransport As Boolean, ByVal ReservationDS As System.Data.DataSet) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetTransportStages", New Object() {trag_UniId, TurnTransGroupId, OnlyTransport, ReservationDS})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginGetTransportStages(ByVal trag_UniId As Integer, ByVal TurnTransGroupId() As String, ByVal OnlyTransport As Boolean, ByVal ReservationDS As System.Data.DataSet, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' The array is sent as a reference inside the object array. Changing its items before
            ' the request is serialised changes what is sent.
            Return Me.BeginInvoke("GetTransportStages", New Object() {trag_UniId, TurnTransGroupId, OnlyTransport, ReservationDS}, callback, asyncState)
        End Function
        
        Public Function EndGetTransportStages(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Sends a trag id, a date range and a room type id, and returns a DataSet. As with
        ''' GetServices, the date order is not checked on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/GetAccomCont", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAccomCont(ByVal trag_UniId As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal accomroomtype_UniId As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetAccomCont", New Object() {trag_UniId, DateFrom, DateTo, accomroomtype_UniId})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginGetAccomCont(ByVal trag_UniId As Integer, ByVal DateFrom As Date, ByVal DateTo As Date, ByVal accomroomtype_UniId As Integer, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("GetAccomCont", New Object() {trag_UniId, DateFrom, DateTo, accomroomtype_UniId}, callback, asyncState)
        End Function
        
        Public Function EndGetAccomCont(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' ReservationXML is a String, so any markup in it is escaped as text inside the element.
        ''' This differs from Netbook_ImportXML, where an XmlNode is embedded as real XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://mitenia.example/mitenia/MiteniaService/ReservationSending", RequestNamespace:="http://mitenia.example/mitenia/MiteniaService", ResponseNamespace:="http://mitenia.example/mitenia/MiteniaService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReservationSending(ByVal trag_UniId As Integer, ByVal ReservationXML As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("ReservationSending", New Object() {trag_UniId, ReservationXML})
            ' The result is a DataSet built from the response. A missing element yields Nothing,
            ' which callers should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Function BeginReservationSending(ByVal trag_UniId As Integer, ByVal ReservationXML As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Return Me.BeginInvoke("ReservationSending", New Object() {trag_UniId, ReservationXML}, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Any fault raised while the reservation is processed surfaces here as an exception, not
        ''' from BeginReservationSending.
        ''' </summary>
        Public Function EndReservationSending(ByVal asyncResult As System.IAsyncResult) As System.Data.DataSet
            Dim results() As Object = Me.EndInvoke(asyncResult)
            Return CType(results(0),System.Data.DataSet)
        End Function
    End Class
    
End Namespace
