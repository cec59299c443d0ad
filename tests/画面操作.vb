Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' テスト用: 開いたダイアログに積んだ順で応答し、メッセージを記録する
''' （メッセージボックス: DialogResult、ファイルダイアログ: パス（Nothing は取消）、パスワード: 入力文字）
''' </summary>
Module 画面操作

    ''' <summary>
    ''' Text of each message box in the order the timer met them; sub応答 clears it.
    ''' </summary>
    Public gcolメッセージ As New List(Of String)

    ''' <summary>
    ''' Answers consumed first in, first out, one per dialog; once empty, message boxes get OK,
    ''' password forms get "" and file dialogs are cancelled.
    ''' </summary>
    Private mque応答 As New Queue(Of Object)
    ''' <summary>
    ''' Ticks on the UI thread only while messages are pumped, by sub待つ or by a modal dialog's own
    ''' loop.
    ''' </summary>
    Private WithEvents mtim応答 As Timer
    ''' <summary>
    ''' File dialog already answered, so later ticks don't answer the same open dialog twice.
    ''' </summary>
    Private mdlg応答済 As FileDialog

    Private Const C_Flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>
    ''' 起動と同じ初期処理をして定義変更画面を表示する
    ''' </summary>
    Public Function fnc変更画面_表示(Optional ByVal blnRead_only As Boolean = False) As FrmH1280KC_変更
        Dim frm As FrmH1280KC_変更

        Call sub初期処理()
        frm = fnc変更画面_Create(blnRead_only)
        frm.Show()
        sub待つ()
        Return frm
    End Function

    ''' <summary>
    ''' 画面の内容（名称、種別、フラグ、商品コード自動、各行の取込・列・比較）
    ''' </summary>
    Public Function fnc画面(ByVal frm As FrmH1280KC_変更) As String
        ' Fields joined by "|": name, kind, two checkboxes, auto, then "import,column,compare" for
        ' rows 2 to gintSyohn_Max; Range(2, max - 1) with max 4 gives rows 2, 3 and 4.
        Return String.Join("|", {frm.txtName.Text, frm.txtSyubetu_Nm.Text, frm.ChkSyobetu.Checked, frm.ChkHeder.Checked, gchkSyohnAuto.Checked}.
            Concat(Enumerable.Range(2, gintSyohn_Max - 1).Select(Function(i) gChkT(i).Checked & "," & gtxtC(i).Text & "," & gchkM(i).Checked)))
    End Function

    Public Function fnc作業フォルダ() As String
        ' A hyphen-free GUID under the temp path keeps each call's folder unique.
        Dim strPath As String = IO.Path.Combine(IO.Path.GetTempPath(), "H1280KC_" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(strPath)
        Return strPath
    End Function

    Public Sub sub応答(ParamArray objAnswer() As Object)
        gcolメッセージ.Clear()
        ' Replaces any unused answers, so call it before the key that opens the dialogs.
        mque応答 = New Queue(Of Object)(objAnswer)
        ' Only one timer may answer at a time.
        If mtim応答 IsNot Nothing Then mtim応答.Dispose()
        mtim応答 = New Timer With {.Interval = 30}
        mtim応答.Start()
    End Sub

    ''' <summary>
    ''' 画面でキーを押す
    ''' </summary>
    Public Sub sub押す(ByVal frm As Form, ByVal key As Keys)
        ' The key goes to the focused control, or to the form when nothing has focus.
        Dim ctl As Control = If(frm.ActiveControl, frm)
        Dim msg As Message = Message.Create(ctl.Handle, &H100, New IntPtr(key), IntPtr.Zero)   'WM_KEYDOWN

        ' メッセージループと同じく、前処理されなければコントロールに送る
        If Not ctl.PreProcessMessage(msg) Then
            ' WndProc is protected, so reflection is used to call it, as the message loop would.
            GetType(Control).GetMethod("WndProc", C_Flags).Invoke(ctl, {msg})
        End If
        ' Lets handlers and any dialogs opened by the key run before the test reads state.
        sub待つ()
    End Sub

    Public Sub sub待つ()
        ' Twenty rounds of 5 ms give several 30 ms ticks a chance to fire.
        For intI As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Next
    End Sub

    Private Function fnc応答(ByVal objDefault As Object) As Object
        Return If(mque応答.Count > 0, mque応答.Dequeue(), objDefault)
    End Function

    Private Sub mtim応答_Tick(sender As Object, e As EventArgs) Handles mtim応答.Tick
        Dim objAnswer As Object
        Dim btn As Button

        ' The list is a copy, so forms closing or opening cannot disturb the loop.
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' The message box form is recognised by type name and its text read from a private
            ' field, since neither is public.
            If frm.GetType().Name = "MessageBoxForm" Then
                gcolメッセージ.Add(frm.GetType().GetField("msgbox_text", C_Flags).GetValue(frm))
                ' Setting DialogResult on a modal form closes it and makes its Show call return
                ' this answer; one dialog per tick.
                frm.DialogResult = fnc応答(DialogResult.OK)
                Return
            ElseIf TypeOf frm Is FrmPassWord Then
                DirectCast(frm, FrmPassWord).txtPassWord.Text = fnc応答("")
                frm.DialogResult = DialogResult.OK
                Return
            End If
        Next

        ' Only the two shared dialogs are watched, and one counts as open only while its private
        ' form is visible.
        For Each dlg As FileDialog In {gobjReadFD, gobjWriteFD}
            ' 応答したダイアログには、閉じるまで二度は応答しない
            If dlg IsNot Nothing AndAlso dlg IsNot mdlg応答済 AndAlso DirectCast(GetType(FileDialog).GetField("form", C_Flags).GetValue(dlg), Form).Visible Then
                mdlg応答済 = dlg
                objAnswer = fnc応答(Nothing)
                ' A Nothing answer presses cancel; otherwise the path is typed into the file name
                ' box and open or save is pressed.
                If objAnswer Is Nothing Then
                    btn = GetType(FileDialog).GetField("cancelButton", C_Flags).GetValue(dlg)
                Else
                    DirectCast(GetType(FileDialog).GetField("fileNameComboBox", C_Flags).GetValue(dlg), ComboBox).Text = objAnswer
                    btn = GetType(FileDialog).GetField("openSaveButton", C_Flags).GetValue(dlg)
                End If
                ' 押した後に出るメッセージにも応答できるよう、この Tick が終わってから押す
                btn.BeginInvoke(New MethodInvoker(AddressOf btn.PerformClick))
                Return
            End If
        Next
    End Sub

End Module
