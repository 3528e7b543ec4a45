' Stand-in for the CookComputing.XmlRpc library, which no package registry here serves. It holds only what
' src/ uses: XmlRpcProxyGen.Create, IXmlRpcProxy.Url and XmlRpcMethodAttribute. A call on the proxy writes the
' methodCall, POSTs it to Url (text/xml, UTF-8), reads the methodResponse and returns its value as the method's
' return type; a fault throws an exception whose message is the faultString, and HTTP errors throw as they are.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports System.Text
Imports System.Xml

Namespace Global.CookComputing.XmlRpc

    Public Interface IXmlRpcProxy
        Property Url As String
    End Interface

    <AttributeUsage(AttributeTargets.Method)>
    Public Class XmlRpcMethodAttribute
        Inherits Attribute

        Public ReadOnly Method As String

        Public Sub New(name As String)
            Method = name
        End Sub
    End Class

    Public Class XmlRpcProxyGen
        Public Shared Function Create(type As Type) As Object
            Return New XmlRpcRealProxy(type).GetTransparentProxy()
        End Function
    End Class

    Friend Class XmlRpcRealProxy
        Inherits RealProxy

        Private _url As String

        Public Sub New(type As Type)
            MyBase.New(type)
        End Sub

        Public Overrides Function Invoke(msg As IMessage) As IMessage
            Dim mc As IMethodCallMessage = CType(msg, IMethodCallMessage)
            Dim mi As MethodInfo = CType(mc.MethodBase, MethodInfo)
            Try
                Dim result As Object = Nothing
                If mi.Name = "set_Url" Then
                    _url = CStr(mc.InArgs(0))
                ElseIf mi.Name = "get_Url" Then
                    result = _url
                Else
                    Dim attr As XmlRpcMethodAttribute = CType(Attribute.GetCustomAttribute(mi, GetType(XmlRpcMethodAttribute)), XmlRpcMethodAttribute)
                    Dim name As String = If(attr Is Nothing, mi.Name, attr.Method)
                    result = ToType(CallServer(name, mc.InArgs), mi.ReturnType)
                End If
                Return New ReturnMessage(result, Nothing, 0, mc.LogicalCallContext, mc)
            Catch ex As Exception
                Return New ReturnMessage(ex, mc)
            End Try
        End Function

        Private Function CallServer(name As String, args As Object()) As Object
            Dim sb As New StringBuilder()
            sb.Append("<?xml version=""1.0""?><methodCall><methodName>").Append(Esc(name)).Append("</methodName><params>")
            For Each a In args
                sb.Append("<param>")
                WriteValue(sb, a)
                sb.Append("</param>")
            Next
            sb.Append("</params></methodCall>")
            Dim data As Byte() = New UTF8Encoding(False).GetBytes(sb.ToString())

            Dim req As HttpWebRequest = CType(WebRequest.Create(_url), HttpWebRequest)
            req.Method = "POST"
            req.ContentType = "text/xml"
            req.ContentLength = data.Length
            Using s As Stream = req.GetRequestStream()
                s.Write(data, 0, data.Length)
            End Using
            Dim doc As New XmlDocument()
            Using res As WebResponse = req.GetResponse(), s As Stream = res.GetResponseStream()
                doc.Load(s)
            End Using

            Dim fault As XmlNode = doc.SelectSingleNode("/methodResponse/fault/value")
            If fault IsNot Nothing Then
                Dim f = CType(ReadValue(fault), Dictionary(Of String, Object))
                ' A plain Exception carrying only the faultString is thrown, and the faultCode is
                ' dropped, unlike CookComputing.XmlRpc, which throws an XmlRpcFaultException with
                ' both FaultCode and FaultString.
                Throw New Exception(If(f.ContainsKey("faultString"), CStr(f("faultString")), "XML-RPC fault"))
            End If
            Dim v As XmlNode = doc.SelectSingleNode("/methodResponse/params/param/value")
            If v Is Nothing Then Throw New Exception("XML-RPC: no value in the response")
            Return ReadValue(v)
        End Function

        Private Shared Function Esc(s As String) As String
            Return s.Replace("&", "&amp;").Replace("<", "&lt;").Replace(">", "&gt;")
        End Function

        Private Shared Sub WriteValue(sb As StringBuilder, v As Object)
            sb.Append("<value>")
            If v Is Nothing OrElse TypeOf v Is String Then
                sb.Append("<string>").Append(Esc(If(CStr(v), ""))).Append("</string>")
            ElseIf TypeOf v Is Boolean Then
                sb.Append("<boolean>").Append(If(CBool(v), "1", "0")).Append("</boolean>")
            ElseIf TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then
                sb.Append("<i4>").Append(CInt(v).ToString(CultureInfo.InvariantCulture)).Append("</i4>")
            ElseIf TypeOf v Is Double Then
                sb.Append("<double>").Append(CDbl(v).ToString("R", CultureInfo.InvariantCulture)).Append("</double>")
            ElseIf TypeOf v Is Date Then
                sb.Append("<dateTime.iso8601>").Append(CDate(v).ToString("yyyyMMdd'T'HH:mm:ss", CultureInfo.InvariantCulture)).Append("</dateTime.iso8601>")
            ElseIf v.GetType().IsValueType AndAlso Not v.GetType().IsPrimitive Then
                sb.Append("<struct>")
                For Each f As FieldInfo In v.GetType().GetFields(BindingFlags.Public Or BindingFlags.Instance)
                    sb.Append("<member><name>").Append(Esc(f.Name)).Append("</name>")
                    WriteValue(sb, f.GetValue(v))
                    sb.Append("</member>")
                Next
                sb.Append("</struct>")
            Else
                ' Arrays and reference-type objects throw here, unlike CookComputing.XmlRpc, which
                ' sends arrays as array values.
                Throw New NotSupportedException("XML-RPC: cannot send a " & v.GetType().Name)
            End If
            sb.Append("</value>")
        End Sub

        ' A <value> as String, Integer, Boolean, Double, Date or, for a struct, a Dictionary of its members.
        Private Shared Function ReadValue(v As XmlNode) As Object
            Dim t As XmlElement = Nothing
            For Each n As XmlNode In v.ChildNodes
                If TypeOf n Is XmlElement Then t = CType(n, XmlElement) : Exit For
            Next
            If t Is Nothing Then Return v.InnerText
            Dim s As String = t.InnerText
            Select Case t.Name
                Case "string" : Return s
                Case "i4", "int" : Return Integer.Parse(s.Trim(), CultureInfo.InvariantCulture)
                Case "boolean" : Return s.Trim() = "1"
                Case "double" : Return Double.Parse(s.Trim(), CultureInfo.InvariantCulture)
                Case "dateTime.iso8601"
                    Return Date.ParseExact(s.Trim(), New String() {"yyyyMMdd'T'HH:mm:ss", "yyyy-MM-dd'T'HH:mm:ss"}, CultureInfo.InvariantCulture, DateTimeStyles.None)
                Case "struct"
                    Dim d As New Dictionary(Of String, Object)
                    For Each m As XmlNode In t.SelectNodes("member")
                        d(m.SelectSingleNode("name").InnerText) = ReadValue(m.SelectSingleNode("value"))
                    Next
                    Return d
            End Select
            ' An array or base64 value in a response throws here, unlike CookComputing.XmlRpc,
            ' which reads both.
            Throw New NotSupportedException("XML-RPC: cannot read a " & t.Name)
        End Function

        Private Shared Function ToType(v As Object, t As Type) As Object
            If t Is GetType(Void) Then Return Nothing
            If v Is Nothing OrElse t.IsInstanceOfType(v) Then Return v
            If TypeOf v Is Dictionary(Of String, Object) AndAlso t.IsValueType Then
                Dim o As Object = Activator.CreateInstance(t)
                For Each kv In CType(v, Dictionary(Of String, Object))
                    Dim f As FieldInfo = t.GetField(kv.Key, BindingFlags.Public Or BindingFlags.Instance)
                    If f IsNot Nothing Then f.SetValue(o, ToType(kv.Value, f.FieldType))
                Next
                Return o
            End If
            Return Convert.ChangeType(v, t, CultureInfo.InvariantCulture)
        End Function

    End Class

End Namespace
