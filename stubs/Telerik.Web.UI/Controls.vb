' Stand-in for Telerik UI for ASP.NET AJAX, which no registry serves: the three controls that the pages use.
Public Class RadScriptManager
    Inherits System.Web.UI.ScriptManager
End Class

Public Class RadCodeBlock
    Inherits System.Web.UI.Control
End Class

' Posts back what it holds with Ajax and draws it anew, through an UpdatePanel inside it.
Public Class RadAjaxPanel
    Inherits System.Web.UI.WebControls.Panel

    Private ReadOnly Ajax As New System.Web.UI.UpdatePanel

    Protected Overrides Sub AddParsedSubObject(obj As Object)
        Ajax.ContentTemplateContainer.Controls.Add(obj)
    End Sub

    Protected Overrides Sub OnInit(e As EventArgs)
        Controls.Add(Ajax)
        MyBase.OnInit(e)
    End Sub
End Class
