''' <summary>
''' Starts the application by showing the login page as its main page.
''' </summary>
Module Program

    Sub Main()
        Wisej.Web.Application.MainPage = New PageLogin
    End Sub


End Module
