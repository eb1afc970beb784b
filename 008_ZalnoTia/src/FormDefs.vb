''' <summary>
''' The key of the record a screen stands on. KeyNo is the numeric key, or -1 when the record is
''' keyed by its code; KeyCode is the code the user sees.
''' </summary>
Public Structure FormKeyInfo
    Public KeyNo As Integer
    Public KeyCode As String
End Structure

''' <summary>
''' The state of a data screen. The screens name the same state in several ways, so the names of
''' one state share its value.
''' </summary>
Public Enum FormDBStatus
    ''' <summary>Nothing bound, or the bound list is empty.</summary>
    NoData = 0
    Browse = 1
    csView = 1
    NewData = 2
    dbsNew = 2
    NewStatus = 2
    Insert = 2
    csInsert = 2
    EDIT = 3
    ''' <summary>A delete is being saved: the save events run with this state.</summary>
    DB_DELETE = 4
    csDelete = 4
    ''' <summary>A query state; the framework's Find does not enter it.</summary>
    eQuery = 5
End Enum

''' <summary>
''' Passed to BeforeNewAndEdit (which may cancel) and AfterNewAndEdit. IsNew is True for New and
''' False for Edit.
''' </summary>
Public Class BeforeAfterEditNewEventAgrs
    Inherits System.ComponentModel.CancelEventArgs

    Private ReadOnly m_IsNew As Boolean

    Public Sub New(ByVal InIsNew As Boolean)
        m_IsNew = InIsNew
    End Sub

    Public ReadOnly Property IsNew() As Boolean
        Get
            Return m_IsNew
        End Get
    End Property
End Class

''' <summary>
''' Process-wide settings of the ZalnoTia assembly. A non-empty DataBaseName is the connection
''' string that every TableAdapter uses instead of AlviNorDBConnectionString.
''' </summary>
Public Module ShareData
    Public DataBaseName As String = ""
End Module

''' <summary>
''' Base of each module's FormsInfo: the constructor of the module's class registers its screens
''' with AddForm. The host reads Forms (AssemblyName, ClassName, Description, ImageIndex into
''' Images) to build its menu and the users' FormsSecurityInfo.
''' </summary>
Public Class FormsInfoDef
    Public ReadOnly Forms As New List(Of JalsaLia.FormCreateInfoDef)
    Public ReadOnly Images As New List(Of Image)

    Protected Sub AddForm(ByVal InDescription As String, ByVal InClassName As String, ByVal InFormType As System.Type, ByVal InImage As Image)
        Dim Info As New JalsaLia.FormCreateInfoDef
        Info.AssemblyName = InFormType.Assembly.GetName().Name
        Info.ClassName = InClassName
        Info.Description = InDescription
        Info.ImageIndex = -1
        If InImage IsNot Nothing Then
            Images.Add(InImage)
            Info.ImageIndex = Images.Count - 1
        End If
        Forms.Add(Info)
    End Sub
End Class
