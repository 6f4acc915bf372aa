' Shares global state across the program: the application title and a table of added start menu
' items.
Namespace WinXMenuEditor
Module Module_Public

    Public AppTitle As String = My.Application.Info.Title
    ''' <summary>
    ''' 已添加的所有开始菜单项。
    ''' </summary>
    ''' <remarks>因为这个数据表设计不好，所以未来有可能放弃。</remarks>
    Public AddedStartMenuDataTable As DataTable
End Module
End Namespace
