' A property-grid type editor that declares a drop-down editing style and overrides no other
' editor member.
Imports System
Imports System.ComponentModel
Imports System.Drawing.Design
Imports System.Windows.Forms


Public Class CSocialEditor
    Inherits UITypeEditor

    Public Overrides Function GetEditStyle(context As System.ComponentModel.ITypeDescriptorContext) As System.Drawing.Design.UITypeEditorEditStyle
        ' Tells the grid to show a drop-down arrow for this property.
        Return UITypeEditorEditStyle.DropDown
    End Function
End Class
