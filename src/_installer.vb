Option Strict On
Option Explicit On

Imports System.IO
Imports System.Windows.Forms
Imports System.Configuration.Install
Imports System.Reflection

''' <summary>
''' RunInstaller(True) lets installer tooling find and run this class; only Commit adds behaviour
''' beyond the base Installer.
''' </summary>
<System.ComponentModel.RunInstaller(True)> _
Public Class _installer
    Inherits System.Configuration.Install.Installer
    Private Const OPEN_FILEPATH_AFTER_INSTALL As String = "はじめに.txt"

    Public Overrides Sub Install(ByVal stateSaver As System.Collections.IDictionary)
        MyBase.Install(stateSaver)
    End Sub

    Public Overrides Sub Commit(ByVal savedState As System.Collections.IDictionary)
        MyBase.Commit(savedState)
        Try
            Dim licenseCode As String = Nothing
            ' Runs after the base commit, and the branch depends on whether a valid license is
            ' found.
            If _License.IsValid(licenseCode) Then
                'パッケージ版の場合、仕様書作成記録出力用のライセンスの表記を削除する。
                Utility.DeleteOrderShortcut()
            Else
                'はじめにをデフォルトで開く。
                Dim assemblyPath = Path.GetDirectoryName(Assembly.GetExecutingAssembly.Location)
                ' The text file is looked up next to the installed assembly and opened through the
                ' shell with its associated program.
                Dim filePath = Path.Combine(assemblyPath, OPEN_FILEPATH_AFTER_INSTALL)
                Process.Start(filePath)
            End If
        Catch ex As Exception
            ' Errors go to Utility.TraceMsgBox and are not rethrown, so they do not fail the
            ' commit.
            Utility.TraceMsgBox(ex)
        End Try
    End Sub

    Public Overrides Sub Rollback(ByVal savedState As System.Collections.IDictionary)
        MyBase.Rollback(savedState)
    End Sub

    Public Overrides Sub Uninstall(ByVal savedState As System.Collections.IDictionary)
        MyBase.Uninstall(savedState)
    End Sub
End Class
