''' <summary>
''' The MetaWeblog API as the posting code calls it through XmlRpcProxyGen.
''' </summary>
Public Interface Proxtnomal
    Inherits CookComputing.XmlRpc.IXmlRpcProxy

    <CookComputing.XmlRpc.XmlRpcMethod("metaWeblog.newPost")> _
    Function newPost(ByVal blogid As String, ByVal username As String, ByVal password As String, ByVal content As content, ByVal publish As Boolean) As String

End Interface

''' <summary>
''' The post sent by metaWeblog.newPost.
''' </summary>
Public Structure content
    Public title As String
    Public description As String
    Public dateCreated As Date
End Structure
