' Stand-in for CookComputing.XmlRpc (XML-RPC.NET), which is not served here: the attributes,
' IXmlRpcProxy and XmlRpcProxyGen, whose proxies send real XML-RPC calls over HTTP. XmlRpcWire
' reads and writes the messages, for the proxy and for the Snipplr server stand-in.
Imports System.Collections.Generic
Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies

Namespace CookComputing.XmlRpc

    <AttributeUsage(AttributeTargets.Interface)> Public Class XmlRpcUrlAttribute : Inherits Attribute
        Public ReadOnly Uri As String
        Public Sub New(uri As String)
            Me.Uri = uri
        End Sub
    End Class

    <AttributeUsage(AttributeTargets.Method)> Public Class XmlRpcMethodAttribute : Inherits Attribute
        Public ReadOnly Method As String
        Public Sub New(method As String)
            Me.Method = method
        End Sub
    End Class

    <AttributeUsage(AttributeTargets.Field)> Public Class XmlRpcMemberAttribute : Inherits Attribute
        Public ReadOnly Member As String
        Public Sub New(member As String)
            Me.Member = member
        End Sub
    End Class

    ''' <summary>
    ''' XML-RPC.NET's IXmlRpcProxy also offers Timeout, Credentials, UserAgent and more; this stub
    ''' has only Url, which the proxy answers itself.
    ''' </summary>
    Public Interface IXmlRpcProxy
        Property Url As String
    End Interface

    ''' <summary>Serializable, as Mono's remoting proxy copies the exception that a call raises.</summary>
    <Serializable> Public Class XmlRpcFaultException : Inherits Exception
        Public Sub New(faultCode As Integer, faultString As String)
            MyBase.New(faultString)
            Data("faultCode") = faultCode
        End Sub

        Protected Sub New(info As Runtime.Serialization.SerializationInfo, context As Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
        End Sub

        Public ReadOnly Property FaultCode As Integer
            Get
                Return CInt(Data("faultCode"))
            End Get
        End Property

        Public ReadOnly Property FaultString As String
            Get
                Return Message
            End Get
        End Property
    End Class

    Public Class XmlRpcProxyGen
        Public Shared Function Create(Of T)() As T
            Return DirectCast(New Proxy(GetType(T)).GetTransparentProxy(), T)
        End Function

        Private Class Proxy : Inherits RealProxy
            Private url As String

            Public Sub New(type As Type)
                MyBase.New(type)
                Dim attr = DirectCast(Attribute.GetCustomAttribute(type, GetType(XmlRpcUrlAttribute)), XmlRpcUrlAttribute)
                If attr IsNot Nothing Then url = attr.Uri
            End Sub

            Public Overrides Function Invoke(msg As IMessage) As IMessage
                Dim c = DirectCast(msg, IMethodCallMessage)
                Dim m = DirectCast(c.MethodBase, MethodInfo)
                Try
                    Dim result As Object = Nothing
                    If m.Name = "get_Url" Then
                        result = url
                    ElseIf m.Name = "set_Url" Then
                        url = CStr(c.Args(0))
                    Else
                        Dim name = m.GetCustomAttribute(Of XmlRpcMethodAttribute)().Method
                        Dim request = XmlRpcWire.MethodCall(name, c.Args).ToString()
                        Using web As New Net.WebClient()
                            web.Headers(Net.HttpRequestHeader.ContentType) = "text/xml"
                            web.Encoding = Text.Encoding.UTF8
                            result = XmlRpcWire.ToType(XmlRpcWire.ReadResponse(XDocument.Parse(web.UploadString(url, request))), m.ReturnType)
                        End Using
                    End If
                    Return New ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
                Catch ex As Exception
                    Return New ReturnMessage(ex, c)
                End Try
            End Function
        End Class
    End Class

    ''' <summary>XML-RPC messages: structs read as Dictionary(Of String, Object), arrays as Object().</summary>
    Public Module XmlRpcWire
        Public Function MethodCall(name As String, args As Object()) As XDocument
            Return New XDocument(New XElement("methodCall", New XElement("methodName", name),
                New XElement("params", args.Select(Function(a) New XElement("param", WriteValue(a))))))
        End Function

        Public Function Response(value As Object) As XDocument
            Return New XDocument(New XElement("methodResponse", New XElement("params", New XElement("param", WriteValue(value)))))
        End Function

        Public Function Fault(code As Integer, text As String) As XDocument
            Dim body As New Dictionary(Of String, Object) From {{"faultCode", code}, {"faultString", text}}
            Return New XDocument(New XElement("methodResponse", New XElement("fault", WriteValue(body))))
        End Function

        Public Function ReadParams(doc As XDocument) As Object()
            Return doc.Root.Elements("params").Elements("param").Select(Function(p) ReadValue(p.Element("value"))).ToArray()
        End Function

        Public Function ReadResponse(doc As XDocument) As Object
            Dim f = doc.Root.Element("fault")
            If f IsNot Nothing Then
                Dim body = DirectCast(ReadValue(f.Element("value")), Dictionary(Of String, Object))
                Throw New XmlRpcFaultException(CInt(body("faultCode")), CStr(body("faultString")))
            End If
            Return ReadParams(doc)(0)
        End Function

        Public Function WriteValue(v As Object) As XElement
            Dim inner As XElement
            If v Is Nothing OrElse TypeOf v Is String Then
                ' Nothing goes out as an empty string, where XML-RPC.NET rejects a null parameter
                ' with XmlRpcNullParameterException.
                inner = New XElement("string", If(v, ""))
            ElseIf TypeOf v Is Integer Then
                inner = New XElement("i4", v)
            ElseIf TypeOf v Is Boolean Then
                inner = New XElement("boolean", If(CBool(v), 1, 0))
            ElseIf TypeOf v Is DateTime Then
                inner = New XElement("dateTime.iso8601", CDate(v).ToString("yyyyMMdd\THH:mm:ss"))
            ElseIf TypeOf v Is IDictionary(Of String, Object) Then
                inner = New XElement("struct", DirectCast(v, IDictionary(Of String, Object)).Select(
                    Function(p) New XElement("member", New XElement("name", p.Key), WriteValue(p.Value))))
            ElseIf TypeOf v Is Array Then
                inner = New XElement("array", New XElement("data", DirectCast(v, Array).Cast(Of Object)().Select(AddressOf WriteValue)))
            Else
                ' Any other type, Double among them, goes out as a struct of its public fields,
                ' static ones included, where XML-RPC.NET writes a Double as a double element.
                inner = New XElement("struct", v.GetType().GetFields().Select(
                    Function(f) New XElement("member", New XElement("name", MemberName(f)), WriteValue(f.GetValue(v)))))
            End If
            Return New XElement("value", inner)
        End Function

        Public Function ReadValue(value As XElement) As Object
            Dim inner = value.Elements().FirstOrDefault()
            If inner Is Nothing Then Return value.Value
            Select Case inner.Name.LocalName
                Case "i4", "int" : Return CInt(inner.Value)
                Case "boolean" : Return inner.Value.Trim() = "1"
                Case "dateTime.iso8601"
                    Return DateTime.ParseExact(inner.Value.Trim(), "yyyyMMdd\THH:mm:ss", Globalization.CultureInfo.InvariantCulture)
                Case "struct"
                    Return inner.Elements("member").ToDictionary(Function(m) m.Element("name").Value, Function(m) ReadValue(m.Element("value")))
                Case "array" : Return inner.Element("data").Elements("value").Select(AddressOf ReadValue).ToArray()
                ' Other types, such as double and base64, come back as their text, where
                ' XML-RPC.NET gives a Double and a Byte array.
                Case Else : Return inner.Value
            End Select
        End Function

        ''' <summary>Maps a value read off the wire onto a method's return type.</summary>
        Public Function ToType(v As Object, type As Type) As Object
            If type.IsArray Then
                Dim items = DirectCast(v, Object())
                Dim result = Array.CreateInstance(type.GetElementType(), items.Length)
                For i = 0 To items.Length - 1
                    result.SetValue(ToType(items(i), type.GetElementType()), i)
                Next
                Return result
            End If
            Dim struct = TryCast(v, Dictionary(Of String, Object))
            If struct Is Nothing Then Return Convert.ChangeType(v, type)
            ' A ValueType, not an Object: Visual Basic hands on a copy of a structure boxed in an Object,
            ' and SetValue would fill that copy.
            Dim o As ValueType = CType(Activator.CreateInstance(type), ValueType)
            For Each f In type.GetFields()
                ' A struct member that the response lacks leaves the field at its default, where
                ' XML-RPC.NET by default throws on a missing member.
                If struct.ContainsKey(MemberName(f)) Then f.SetValue(o, ToType(struct(MemberName(f)), f.FieldType))
            Next
            Return o
        End Function

        Private Function MemberName(f As FieldInfo) As String
            Dim attr = f.GetCustomAttribute(Of XmlRpcMemberAttribute)()
            Return If(attr Is Nothing, f.Name, attr.Member)
        End Function
    End Module

End Namespace
