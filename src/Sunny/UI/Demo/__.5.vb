Imports Sunny.UI
Imports unvell.ReoGrid
Imports unvell.ReoGrid.Graphics

Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.DataVisualization.Charting



Imports ClosedXML.Excel
Imports System.Data.SqlClient

Namespace Sunny.UI.Demo


    Partial Public Class 查询
        Inherits UIPage

    End Class

    Module Program
        ''' <summary>
        ''' 应用程序的主入口点。
        ''' </summary>
        <STAThread>
        Sub Main()
            Application.EnableVisualStyles()
            Application.SetCompatibleTextRenderingDefault(False)

            Dim loginForm As New 登录
            ' 显示登录窗体
            Application.Run(loginForm)

            Dim showMain = True
            Application.Run(New FHeaderMain())
        End Sub
    End Module

End Namespace
