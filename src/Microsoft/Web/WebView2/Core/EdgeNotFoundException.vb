Imports Microsoft.Web.WebView2.Core
Namespace Global.Microsoft.Web.WebView2.Core
''' <summary>
''' An exception thrown when WebView2 fails to create the environment due to WebView2 Runtime not installed.
''' </summary>
<Serializable>
Friend Class EdgeNotFoundException
    Inherits Exception
    ''' <summary>
    ''' Initializes a new instance of the EdgeNotFoundException class.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' Initializes a new instance of the EdgeNotFoundException class with a specified error message.
    ''' </summary>
    ''' <param name="message">The error message that explains the reason for the exception.</param>
    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub

    ''' <summary>
    ''' Initializes a new instance of the EdgeNotFoundException class with a specified error message and a reference to the inner exception that is the cause of this exception.
    ''' </summary>
    ''' <param name="message">The error message that explains the reason for the exception.</param>
    ''' <param name="innerException">The exception that is the cause of the current exception.</param>
    Public Sub New(ByVal message As String, ByVal innerException As Exception)
        ' Keeps the original failure available through InnerException.
        MyBase.New(message, innerException)
    End Sub


    ''' <summary>
    ''' Because the class is marked Serializable, deserialization rebuilds the instance through this
    ''' constructor. The base class restores the message and inner exception from the stored data.
    ''' </summary>
    Protected Sub New(ByVal info As System.Runtime.Serialization.SerializationInfo, ByVal context As System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context)
    End Sub

End Class
End Namespace
