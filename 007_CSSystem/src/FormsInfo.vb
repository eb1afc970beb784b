' On construction, passes the security settings form's title, type name, type and image resource
' to AddForm.
Imports ZalnoTia

Public Class FormsInfo
    Inherits FormsInfoDef

    Public Sub New()
        MyBase.New()
        AddForm("Security Settings", "CSSystem.FmSecurity", GetType(CSSystem.FmSecurity), My.Resources.security_setting1)
    End Sub
End Class
