''' <summary>
''' The program's start: hands the connection string from App.config to the data layer and runs Form1.
''' </summary>
Module AppMain

    <STAThread()> _
    Public Sub Main()

        MicroFour.StrataFrame.Data.DataLayer.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("Customers").ConnectionString
        Application.Run(New Form1())

    End Sub

End Module
