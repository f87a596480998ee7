Imports System.Configuration
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Each test runs on a fresh database made from the shipped script in a temporary folder.</summary>
Public MustInherit Class DbTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "galdelix-" & Guid.NewGuid.ToString("N"))

    Protected Sub New()
        ' Mono's settings provider reads the runner's config, not this one: take the shipped App.config value.
        Dim section As ClientSettingsSection = ConfigurationManager.GetSection("applicationSettings/galdelix.My.MySettings")
        galdelix.My.MySettings.Default.ConnectionString = section.Settings.Get("Config_InterfaceConnectionString").Value.ValueXml.InnerText
        Directory.CreateDirectory(Folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        INIT.CreateDatabase()
        INIT.CurrentMenu = Nothing
    End Sub

    Protected Shared Function Scalar(sql As String) As Object
        Return INIT.GetDataTable(sql, 0).Rows(0)(0)
    End Function

    ''' <summary>Opens a catalog through the main window's own menu item.</summary>
    Protected Shared Function OpenCatalog(tag As String) As FormCatalog
        Dim main As New formMain
        main.Show()
        main.MenuStrip1.Items(tag).PerformClick()
        Return Application.OpenForms.OfType(Of FormCatalog).Last()
    End Function

    ''' <summary>Opens the card of the catalog row with this key, as a double-click on the row does.</summary>
    Protected Shared Function OpenCard(tag As String, key As Long) As FormDefault
        Dim grid As PageDataGrid = OpenCatalog(tag).PageDataGrid1
        grid.BindingSource1.Position = Enumerable.Range(0, grid.BindingSource1.Count).First(Function(i) grid.BindingSource1(i)(grid.MenuInfo.KeyField) = key)
        Return grid.OpenCard()
    End Function

    Protected Shared Sub RaiseEnter(ctl As Control)
        GetType(Control).GetMethod("OnEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ctl, {EventArgs.Empty})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            frm.Close()
        Next
        Directory.Delete(Folder, True)
    End Sub
End Class
