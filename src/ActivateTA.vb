' Defines the exceptions for activation errors. Each specific exception passes a fixed message to
' TurboActivateException, which hands it to Exception, so one catch of the base type covers all of
' them. GUIDMismatchException reads TurboActivate.VersionGUID when it is constructed.
' IsGenuineResult lists the outcomes of a genuineness check.
#Region "Exceptions"
Public Class GUIDMismatchException
    Inherits TurboActivateException

    Public Sub New()
        MyBase.New("The version GUID """ & _
            TurboActivate.VersionGUID & """ doesn't match that of the product details file. Make sure you set the GUID using TurboActivate.VersionGUID.")
    End Sub
End Class

Public Class TrialExtUsedException
    Inherits TurboActivateException

    Public Sub New()
        MyBase.New("The trial extension has already been used.")
    End Sub
End Class

Public Class TrialExtExpiredException
    Inherits TurboActivateException

    Public Sub New()
        MyBase.New("The trial extension has expired.")
    End Sub
End Class

Public Class TurboFloatKeyException
    Inherits TurboActivateException

    Public Sub New()
        MyBase.New("The product key used is for TurboFloat, not TurboActivate.")
    End Sub
End Class

''' <summary>
''' All TurboActivate exceptions inherit from this object.
''' </summary>
Public Class TurboActivateException
    Inherits Exception

    Public Sub New(ByVal message As String)
        MyBase.New(message)
    End Sub
End Class

''' <summary>
''' Members take the values 0 through 4 in the order they are declared.
''' </summary>
Public Enum IsGenuineResult As Integer
    Genuine
    GenuineFeaturesChanged
    NotGenuine
    NotGenuineInVM
    InternetError
End Enum
#End Region
