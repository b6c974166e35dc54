Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of every test: keeps the settings as they were before the test and puts them back
''' afterwards.
''' </summary>
Public MustInherit Class FensterTest
    Implements IDisposable

    Protected Shared ReadOnly FehlendeDatei As String = New Uri(IO.Path.Combine(IO.Path.GetTempPath(), "fehlt", "version.txt")).AbsoluteUri
    Private ReadOnly vorher As New Dictionary(Of String, Object)

    Protected Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        For Each p As Configuration.SettingsProperty In Programm.MySettings.Default.Properties
            vorher(p.Name) = Programm.MySettings.Default(p.Name)
        Next
        Programm.MyProject.Forms.frmKleines = Nothing
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each eintrag In vorher
            If Not Equals(Programm.MySettings.Default(eintrag.Key), eintrag.Value) Then Programm.MySettings.Default(eintrag.Key) = eintrag.Value
        Next
        Programm.MySettings.Default.Save()
    End Sub

    ''' <summary>
    ''' Starts Form1 anew, as the program does, and returns it once Form1_Load has run. With neustart
    ''' the settings are first read back from disk, as at the next start. The update check finds no
    ''' version file.
    ''' </summary>
    Protected Function Form1Geladen(Optional neustart As Boolean = False) As Form1
        If neustart Then Programm.Settings.Reload()
        Programm.MySettings.Default("UpdateUrl") = FehlendeDatei
        Programm.MyProject.Forms.Form1 = Nothing
        Dim f As Form1 = Programm.MyProject.Forms.Form1
        f.Show()
        Return f
    End Function

    Protected Shared Sub Rufe(ziel As Object, methode As String, ParamArray argumente() As Object)
        ziel.GetType().GetMethod(methode, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ziel, argumente)
    End Sub

    ''' <summary>
    ''' Runs one step once, from a timer of its own, so that it runs inside a ShowDialog that the
    ''' test starts next.
    ''' </summary>
    Protected Shared Sub ImDialog(schritt As Action)
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick,
            Sub()
                t.Stop()
                schritt()
            End Sub
        t.Start()
    End Sub

    ''' <summary>Hands one key to a KeyPress handler, as the control raises it.</summary>
    Protected Shared Function Taste(ziel As Object, methode As String, zeichen As Char) As KeyPressEventArgs
        Dim e As New KeyPressEventArgs(zeichen)
        Rufe(ziel, methode, ziel, e)
        Return e
    End Function
End Class
