''' <summary>
''' Launcher form with three buttons: one starts the game executable and immediately ends the
''' launcher with End, one opens the compiled help file, and one shows an about box built from the
''' assembly version and fixed notice text. Both files are given as relative paths, so Process.Start
''' resolves them against the current working directory.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' 「ゲーム起動」ボタンがクリックされたときに実行されるプロシージャ
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベントの内容</param>
    Private Sub btnGame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGame.Click

        ' 「Game」フォルダにある「Game.exe」を起動する
        Process.Start("Game\Game.exe")
        End
    End Sub

    ''' <summary>
    ''' 「マニュアル」ボタンがクリックされたときに実行されるプロシージャ
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベントの内容</param>
    Private Sub btnManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManual.Click

        ' マニュアルを起動する
        Process.Start("manual.chm")
    End Sub

    ''' <summary>
    ''' 「？」ボタンがクリックされたときに実行されるプロシージャ
    ''' </summary>
    ''' <param name="sender">イベントの発生源</param>
    ''' <param name="e">イベントの内容</param>
    Private Sub btnAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbout.Click

        ' ゲーム名とゲームのバージョンを表示する
        Dim msg As String = ""
        msg &= "超人学園レジスタンス部 Ver " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & vbNewLine
        ' 著作権を記述
        msg &= "このゲームの著作権は、ソォラにあります。" & vbNewLine
        ' This sentence is split across two lines, so the box breaks the line after the comma.
        msg &= "また、このゲームに使われている素材の著作権は、" & vbNewLine
        msg &= "その素材の製作者様にあります。" & vbNewLine
        ' 二次使用の註釈をつける
        msg &= "このゲームに使われている素材の二次使用を禁止します。" & vbNewLine
        ' 転載について
        msg &= "また、雑誌やＣＤ－ＲＯＭなどへの転載は自由ですが、" & vbNewLine
        ' No trailing vbNewLine here, so the box ends without a blank line.
        msg &= "事前にメールなどで一方いただけると助かります。"
        ' メッセージを表示する
        MsgBox(msg, MsgBoxStyle.Information, "このゲームについて")
    End Sub
End Class
