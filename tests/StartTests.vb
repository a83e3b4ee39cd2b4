''' <summary>
''' The start through the application framework, and the sidebar's button that opens the first
''' step.
''' </summary>
Public Class StartTests

    <Fact>
    Sub ProgramStartsWithForm1HoldingTheSidebar()
        CloseAll()
        Dim main As Form = Nothing
        Dim isContainer, sidebarInside, sidebarShown As Boolean
        Dim look As EventHandler = Nothing
        ' Run blocks until the main form closes, so this Idle handler removes itself, records the
        ' state after Form1_Load and closes Form1 to end Run.
        look = Sub()
                   RemoveHandler Application.Idle, look
                   main = MyProject.Application.ApplicationContext.MainForm
                   isContainer = main.IsMdiContainer
                   sidebarInside = MyProject.Forms.Form2.MdiParent Is main
                   sidebarShown = MyProject.Forms.Form2.Visible
                   main.Close()
               End Sub
        AddHandler Application.Idle, look
        MyProject.Application.Run(New String() {})
        Assert.IsType(Of WindowsApplication1.Form1)(main)
        Assert.True(isContainer)
        Assert.True(sidebarInside)
        Assert.True(sidebarShown)
    End Sub

    <Fact>
    Sub NewApplicationOpensThePatientPage()
        OpenPatientPage()
        With MyProject.Forms
            AssertStep(.Form3, .Form2.lblPatDat)
            ' Once the first step is open, the sidebar's Button1 is disabled so it cannot open a
            ' second application.
            Assert.False(.Form2.Button1.Enabled)
        End With
    End Sub
End Class
