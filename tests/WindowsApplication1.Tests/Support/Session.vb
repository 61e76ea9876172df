''' <summary>
''' Opens a company database as a user does: the opening screen's select button, the file dialog, then the
''' team menu that the opening screen shows.
''' </summary>
Public Module Session

    Public Function Open_Database(ByVal database As String) As EiFrmTemMnu
        Dim opening = Global.WindowsApplication1.My.MyProject.Forms.EiFrmOpeningPm
        opening.Show()
        Ui.Type(database)
        opening.Btn_Select.PerformClick()
        Ui.Pump()
        Return Ui.Open_Form(Of EiFrmTemMnu)()
    End Function

End Module
