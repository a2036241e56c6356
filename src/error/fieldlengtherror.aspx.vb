Partial Class error_fieldlengtherror
    Inherits System.Web.UI.Page

End Class
