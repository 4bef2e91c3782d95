''' <summary>
''' The prints of the print database 「街の不動産屋さん」印刷プロジェクト.accdb beside the program: its
''' reports take their record from the code written into T抽出.
''' </summary>
Friend Module 印刷プロジェクト

    ''' <summary>
    ''' Writes the code into T抽出, from which the extraction queries and the print database select.
    ''' </summary>
    Friend Sub 抽出コード(ByVal 抽出 As __街の不動産屋さん_SQLDataSetTableAdapters.T抽出TableAdapter, ByVal 抽出表 As __街の不動産屋さん_SQLDataSet.T抽出DataTable, ByVal コード As String)
        抽出.Fill(抽出表)
        If 抽出表.Count = 0 Then
            抽出表.AddT抽出Row("1", コード)
        Else
            For Each 行 In 抽出表
                行.コード抽出 = コード
            Next
        End If
        抽出.Update(抽出表)
    End Sub

    Friend Sub 報告書印刷(ByVal 報告書 As String)
        Dim Access As Object = CreateObject("Access.Application")
        Access.OpenCurrentDataBase(My.Application.Info.DirectoryPath & "\「街の不動産屋さん」印刷プロジェクト.accdb")
        Access.Visible = True
        Access.DoCmd.OpenReport(報告書, Microsoft.Office.Interop.Access.AcView.acViewPreview)
    End Sub
End Module
