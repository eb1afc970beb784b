''' <summary>
''' Plain value structures: a user's number and ID, two year/period pairs of Short fields, and a
''' form's number, assembly and class names, description, image index and five Allow permission
''' flags.
''' </summary>
Public Structure UserCredentialDef
    Public UserNo As Integer
    Public UserID As String
End Structure

Public Structure AccPeriodDef
    Public AccYear As Short
    Public AccPeriod As Short
    Public ActYear As Short
    Public ActMonth As Short
End Structure

Public Structure FormCreateInfoDef
    Public FormNo As Integer
    Public AssemblyName As String
    Public ClassName As String
    Public Description As String
    Public ImageIndex As Integer
    Public AllowAdd As Boolean
    Public AllowEdit As Boolean
    Public AllowDel As Boolean
    Public AllowPrint As Boolean
    Public AllowView As Boolean
End Structure
