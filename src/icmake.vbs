'-----------------------------------------------------------
'即時実行ショートカット作成（Form8から起動）
'引数1：パターンＩＤ
'引数2：プログラムのフォルダ（空白は"<>"に置き換えて渡される）
'デスクトップに、パターンＩＤを引数にプログラムを起動するショートカットを作成する
'-----------------------------------------------------------
Option Explicit

Dim objShell, objShortcut
Dim strPtnId, strDir, strDesktop

'引数の取得
strPtnId = WScript.Arguments(0)
strDir = Replace(WScript.Arguments(1), "<>", " ")

Set objShell = WScript.CreateObject("WScript.Shell")

'デスクトップのフォルダ
strDesktop = objShell.SpecialFolders("Desktop")

'ショートカットの作成
Set objShortcut = objShell.CreateShortcut(strDesktop & "\ActConverter_" & strPtnId & ".lnk")
objShortcut.TargetPath = strDir & "\ActConverter.exe"
objShortcut.Arguments = strPtnId
objShortcut.WorkingDirectory = strDir
objShortcut.Description = "パターンＩＤ：" & strPtnId & " 即時実行"
objShortcut.Save

Set objShortcut = Nothing
Set objShell = Nothing
