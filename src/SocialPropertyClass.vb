' Exposes a page object's properties for display, along with the social object that manages it.
' The constructor gives the object to the base class and keeps the manager as the OBJSocial that
' Code reads from. Link, ToolTip, RollOver and Event_Action shadow the base members and return the
' same values. Browsable(False) hides them from the property grid.
Imports LMWebCreatorKernelRes10
Imports LMHypKernelWrp10
Imports KernelManageObject

Public Class SocialPropertyClass
    Inherits ClassBasePropertiesObject
    Private m_Social As OBJSocial = Nothing

    Public Sub New(ByVal objet As CLMObject, ByVal manobjet As CLMManageObject)
        MyBase.SetObjectBase(objet)
        ' Code reads through this field, so a Nothing manobjet makes Code throw.
        m_Social = manobjet
    End Sub

    ''' <summary>
    ''' The Overloads shadows add the Browsable attribute, hiding inherited values without changing
    ''' them.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Overloads ReadOnly Property Link() As CLink
        Get
            Return MyBase.Link
        End Get
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads ReadOnly Property ToolTip() As String
        Get
            Return MyBase.ToolTip
        End Get
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads ReadOnly Property RollOver() As String
        Get
            Return MyBase.RollOver
        End Get
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads ReadOnly Property Event_Action() As String
        Get
            Return MyBase.Event_Action
        End Get
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Overloads ReadOnly Property Code() As String
        Get
            Return m_Social.m_socialobj
        End Get
    End Property
End Class
