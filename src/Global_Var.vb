Module Global_Var
    ''' <summary>
    ''' Library.accdb must sit beside the executable; the path is fixed once, when this module is
    ''' initialized.
    ''' </summary>
    Public Connect As String = "Provider = Microsoft.ACE.OLEDB.12.0; Data Source = " & Application.StartupPath & "\Library.accdb"

    Public AddEdit As Integer = 0                                           '   AddEdit % choose to edit or add record (FrmMngreps and FrmBooks_Mngrmrnt)
    Public AdvncSrch As Integer = 0                                         '   advanced search (FrmBrrwingMngrmnt)
    Public NofBooksCopies As Integer = 13
    Public NoofBooks As Integer = 5                                         '   number of borrowing books in node
    Public bookCount As Integer = 0
End Module
