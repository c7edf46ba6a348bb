Namespace TreeksLicensingLibrary2
    Public Class TLLInterface
    End Class
End Namespace
