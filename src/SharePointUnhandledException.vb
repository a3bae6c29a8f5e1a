''' <summary>
''' SharePointUnhandledException is thrown when we try to handle a transport exception
''' from a SharePoint Web service.
''' </summary>
<Serializable()> _
Public Class SharePointUnhandledException
    Inherits System.Exception


    Public Sub New()
        MyBase.New()
    End Sub

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

    ''' <summary>
    ''' The given exception becomes InnerException, so the original error stays reachable.
    ''' </summary>
    Public Sub New(ByVal message As String, ByVal ex As System.Exception)
        MyBase.New(message, ex)
    End Sub

    ''' <summary>
    ''' Needed so that this Serializable exception can be rebuilt from serialized data.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

End Class
