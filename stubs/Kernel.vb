' Stand-in for the host program's kernel, which loads this plug-in and can't be had here.
Imports LMHypKernelWrp10

Namespace LMHypKernelWrp10
    Public Class CLink
    End Class

    Public Class CLMObject
        Public Link As CLink
        Public ToolTip, RollOver, Event_Action As String
    End Class
End Namespace

Namespace KernelManageObject
    Public Class CLMManageObject
    End Class
End Namespace

Namespace LMWebCreatorKernelRes10
    Public Class ClassBasePropertiesObject
        Public Property Link As CLink
        Public Property ToolTip As String
        Public Property RollOver As String
        Public Property Event_Action As String

        Public Sub SetObjectBase(ByVal objet As CLMObject)
            Link = objet.Link
            ToolTip = objet.ToolTip
            RollOver = objet.RollOver
            Event_Action = objet.Event_Action
        End Sub
    End Class
End Namespace
