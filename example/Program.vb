Imports System.Windows.Forms
Imports LMHypKernelWrp10
Imports LMSocial

' Does the host's part for a social widget.
Module Program
    ''' <summary>
    ''' Needs two arguments, tooltip text then embed code; with fewer, indexing args throws before
    ''' any window opens.
    ''' </summary>
    Sub Main(args As String())
        Dim objet As New CLMObject With {.ToolTip = args(0)}
        Dim social As New OBJSocial With {.m_socialobj = args(1)}
        Dim properties As New SocialPropertyClass(objet, social)
        Console.WriteLine(properties.Code)
        Dim form As New Form
        ' The grid lists only browsable properties, so the hidden ones never appear.
        form.Controls.Add(New PropertyGrid With {.Dock = DockStyle.Fill, .SelectedObject = properties})
        Application.Run(form)
    End Sub
End Module
