Namespace kidsOpsService

    '''<summary>
    '''The kidsOps web service's SOAP contract.
    '''</summary>
    <Global.System.ServiceModel.ServiceContractAttribute([Namespace]:="http://tempuri.org/", ConfigurationName:="kidsOpsService.kidsOpsSoap")> _
    Public Interface kidsOpsSoap

        <Global.System.ServiceModel.OperationContractAttribute(Action:="http://tempuri.org/wordUpload", ReplyAction:="*"), _
         Global.System.ServiceModel.XmlSerializerFormatAttribute()> _
        Sub wordUpload(ByVal enWord As String, ByVal defWord As String, ByVal wordImage() As Byte, ByVal userName As String)
    End Interface

    '''<summary>
    '''Client of the kidsOps web service; its endpoint comes from the application's configuration file.
    '''</summary>
    Partial Public Class kidsOpsSoapClient
        Inherits Global.System.ServiceModel.ClientBase(Of kidsOpsService.kidsOpsSoap)
        Implements kidsOpsService.kidsOpsSoap

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub wordUpload(ByVal enWord As String, ByVal defWord As String, ByVal wordImage() As Byte, ByVal userName As String) Implements kidsOpsService.kidsOpsSoap.wordUpload
            MyBase.Channel.wordUpload(enWord, defWord, wordImage, userName)
        End Sub
    End Class
End Namespace
