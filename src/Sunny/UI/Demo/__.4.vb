Imports System.Data.SqlClient
Imports Sunny.UI
Imports Sunny.UI.Win32
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Events
Imports unvell.ReoGrid.Formula
Imports System.Data.OleDb
Imports unvell.ReoGrid.Views
Imports System.Windows

Namespace Sunny.UI.Demo
    Partial Public Class 查询
        Inherits UIPage

        ''' <summary>
        ''' This button is Private, unlike the Friend fields around it, so code elsewhere in the
        ''' assembly cannot reach it. Handles clauses inside 查询, in any of its Partial declarations,
        ''' still bind to it.
        ''' </summary>
        Private WithEvents QstjbButton As UIButton
    End Class

End Namespace
