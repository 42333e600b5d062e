Imports System.ComponentModel
Imports System.Drawing.Design
Imports LMHypKernelWrp10
Imports LMSocial
Imports Xunit

Public Class Tests
    <Fact>
    Public Sub GridHidesInheritedEntriesAndCode()
        Dim objet As New CLMObject With {.Link = New CLink, .ToolTip = "tip", .RollOver = "over", .Event_Action = "act"}
        Dim social As New OBJSocial With {.m_socialobj = "<embed>"}
        Dim properties As New SocialPropertyClass(objet, social)
        ' Filtering on BrowsableAttribute.Yes drops properties marked Browsable(False), so looking
        ' up each hidden name returns Nothing.
        Dim shown = TypeDescriptor.GetProperties(properties, {BrowsableAttribute.Yes})
        For Each name In {"Link", "ToolTip", "RollOver", "Event_Action", "Code"}
            Assert.Null(shown(name))
        Next
        ' Link must be the same object as the source's, while Code must equal the embed code from
        ' m_socialobj.
        Assert.Same(objet.Link, properties.Link)
        Assert.Equal({"tip", "over", "act", "<embed>"}, {properties.ToolTip, properties.RollOver, properties.Event_Action, properties.Code})
    End Sub

    <Fact>
    Public Sub EditorDropsDownAndKeepsValue()
        Dim editor As New CSocialEditor
        Assert.Equal(UITypeEditorEditStyle.DropDown, editor.GetEditStyle(Nothing))
        ' With no context or service provider, the editor is expected to return the value
        ' unchanged.
        Assert.Equal("x", editor.EditValue(Nothing, Nothing, "x"))
    End Sub
End Class
