Module Program

    Public Sub Main()

        ' Change the value of Application.MainPage to either a Form or a Page class
        ' to replace the automatically generated main page.
        Wisej.Web.Application.MainPage = New PageLogin


        ' You can put code here that will run when the Session Starts.
        ' Try, for example, showing a page.
    End Sub

End Module
