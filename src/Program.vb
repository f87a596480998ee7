Module Program
    ''' <summary>Создает базу из сценария, если ее нет, и открывает главное окно.</summary>
    Sub Main()
        Application.EnableVisualStyles()
        Core.INIT.CreateDatabase()
        Application.Run(New formMain())
    End Sub
End Module
