' Stand-in for the outside library clsCommDB (the common database class), which cannot be had
' here: the system type, the fixed-name CSV file lookup without a dialog, and a small message
' table in place of the database's message master.
Namespace clsCommDB

    Public Class clsCommDB

        ''' <summary>
        ''' システム種別（1: 固定ファイル名、ダイアログなし）
        ''' </summary>
        Public gintSYS_TYPE As Integer

        Public mstrCSV_Read_Title As String
        Public mstrCSV_Read_Path As String
        Public mstrCSV_Raed_Name As String
        Public mstrCSV_Read_File_Name As String
        Public mstrCSV_Raed_File_DateTime As Date
        Public mintCSV_Read_Status As Integer

        Public mstrCSV_Write_Title As String
        Public mstrCSV_Write_Path As String
        Public mstrCSV_Write_Name As String
        Public mstrCSV_Write_File_Name As String
        Public mintCSV_Write_Status As Integer

        Public mstrMsg_1 As String

        ''' <summary>
        ''' メッセージマスタの代わり（番号, メッセージ）
        ''' </summary>
        Private Shared ReadOnly mMsg As New Dictionary(Of Integer, String) From {
            {21, "ファイルの選択が中止されました。"},
            {22, "定義ファイルがありません。"},
            {90, "定義ファイルが読み込めません。"}}

        ''' <summary>
        ''' 読込みフォルダの固定ファイル名を求める。0: ファイルあり　2: ファイルなし
        ''' </summary>
        Public Function pfcCSV_READ_Main() As Integer
            mstrCSV_Read_File_Name = System.IO.Path.Combine(mstrCSV_Read_Path, mstrCSV_Raed_Name)
            If System.IO.File.Exists(mstrCSV_Read_File_Name) Then
                mstrCSV_Raed_File_DateTime = System.IO.File.GetCreationTime(mstrCSV_Read_File_Name)
                mintCSV_Read_Status = 0
            Else
                mintCSV_Read_Status = 2
            End If
            Return mintCSV_Read_Status
        End Function

        ''' <summary>
        ''' 書込みフォルダの固定ファイル名を求める。0: フォルダあり　2: フォルダなし
        ''' </summary>
        Public Function pfcCSV_Write_Main() As Integer
            mstrCSV_Write_File_Name = System.IO.Path.Combine(mstrCSV_Write_Path, mstrCSV_Write_Name)
            mintCSV_Write_Status = If(System.IO.Directory.Exists(mstrCSV_Write_Path), 0, 2)
            Return mintCSV_Write_Status
        End Function

        ''' <summary>
        ''' メッセージ番号 intFrom から intTo を mstrMsg_1 に取得する（改行区切り）。番号がなければ False
        ''' </summary>
        Public Function FncGET_MSG(ByVal intFrom As Integer, ByVal intTo As Integer) As Boolean
            Dim strMsg As String = Nothing

            mstrMsg_1 = ""
            For intI As Integer = intFrom To intTo
                If Not mMsg.TryGetValue(intI, strMsg) Then
                    Return False
                End If
                mstrMsg_1 = If(mstrMsg_1 = "", strMsg, mstrMsg_1 & vbCrLf & strMsg)
            Next
            Return True
        End Function

    End Class

End Namespace
