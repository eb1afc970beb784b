' Edits the current accounting year's budget figures in a grid of accounting-period rows, built on
' the shared database form base. Assigning SystemManager loads that year's dataset and points both
' binding sources at it, so it must happen before Load binds the period source. Save commits
' pending edits and hands the dataset to the system manager, while Cancel reverts unsaved period
' rows.
Imports ZalnoTia
Imports JalsaLia.ErrorHandlers
Imports JalsaLia.SystemInfo


Public Class FmBudget
  Inherits StdDBForm

#Region "Global Variables"

  ''' <summary>
  ''' The period grid is the only control toggled; disabled means read-only.
  ''' </summary>
  Public Overrides Sub DBControlsEnabled(ByVal InValue As Boolean)
    TRN_ACCPERIODDataGridView.ReadOnly = Not InValue
  End Sub

  Public Overrides Property SystemManager() As ZalnoTia.IZalnoTia
    Get
      Return MyBase.SystemManager
    End Get
    Set(ByVal value As ZalnoTia.IZalnoTia)
      MyBase.SystemManager = value
      ' A socket error only shows a message and leaves no dataset loaded; any other exception
      ' propagates to the caller.
      Try
        ' Read into FormMaster dataset.
        SystemManager.LoadCSBudgetDataset( _
          JalsaLia.SystemInfo.BusinessPeriod.AccYear)
        CSBudgetDataset = SystemManager.GetCSBudgetDataset
        Dataset = CSBudgetDataset   ' for updating in std_db_form
        TRN_ACCPERIODBindingSource.DataSource = CSBudgetDataset
        MSTACCOUNTBindingSource.DataSource = CSBudgetDataset

      Catch ex As Exception
        If TypeOf ex Is System.Net.Sockets.SocketException Then
          MsgBox("Server inactive or no network connection !")
          Exit Property
        Else
          Throw ex
        End If
      End Try


    End Set
  End Property

  Private Sub FmBudget_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
    BindDataSource(TRN_ACCPERIODBindingSource)
  End Sub

#End Region

#Region "Overriden CallAfterFormInit"

  Public Overrides Sub CallAfterFormInit()
    AllowAdd = False
    AllowDel = False
    MyBase.CallAfterFormInit()

  End Sub

#End Region 'Overriden CallAfterFormInit

#Region "CustomizedToolBarMenu"

  ''' <summary>
  ''' EndEdit runs first so the edit in progress reaches its row before saving; afterwards only the
  ''' period table is marked unchanged.
  ''' </summary>
  Private Sub FmBudget_tsbtnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnSaveClick
    ' Save data into related tables in the database 
    TRN_ACCPERIODBindingSource.EndEdit()
    SystemManager.SaveCSBudgetDataset(CSBudgetDataset)
    CSBudgetDataset.TRN_ACCPERIOD.AcceptChanges()
  End Sub

  ''' <summary>
  ''' CancelEdit drops the current row edit, then RejectChanges restores every period row to its
  ''' last accepted values.
  ''' </summary>
  Private Sub FmBudget_tsbtnCancelClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.tsbtnCancelClick

    TRN_ACCPERIODBindingSource.CancelEdit()
    CSBudgetDataset.TRN_ACCPERIOD.RejectChanges()
  End Sub

  Private Sub FmBudget_AfterFormInit(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.AfterFormInit
    AllowAdd = False
    AllowDel = False
    AllowPrint = False
    ' Each run appends the accounting year in parentheses to the caption.
    Me.Text = Me.Text & " (" & BusinessPeriod.AccYear.ToString & ") "

  End Sub


#End Region  'CustomizedToolBarMenu

#Region "Event Handlers for dataGrid events"

  Private Sub TRN_ACCPERIODDataGridView_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles TRN_ACCPERIODDataGridView.DataError
    HandleGridError(sender, e)
  End Sub

#End Region ' Event Handlers for dataGrid events

End Class
