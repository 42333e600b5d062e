' The social widget's own object; m_socialobj is its embed code.
Public Class OBJSocial
    Inherits KernelManageObject.CLMManageObject
    Public m_socialobj As String
End Class
