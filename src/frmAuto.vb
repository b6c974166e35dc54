''' <summary>
''' Switches starting at logon on and off through a value named after the product under the current
''' user's Run registry key. Load ticks the box when that value exists. Button1 writes or deletes
''' the value to match the box and then closes, and Button2 closes without touching the registry.
''' </summary>
Public Class frmAuto

    Private Const RunSchluessel As String = "Software\Microsoft\Windows\CurrentVersion\Run"

    Private Sub frmAuto_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey(RunSchluessel)
            CheckBox1.Checked = key IsNot Nothing AndAlso key.GetValue(Application.ProductName) IsNot Nothing
        End Using
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Using key As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(RunSchluessel)
            If CheckBox1.Checked Then
                ' The path is quoted so that a path with spaces stays one command.
                key.SetValue(Application.ProductName, """" & Application.ExecutablePath & """")
            Else
                key.DeleteValue(Application.ProductName, False)
            End If
        End Using
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
