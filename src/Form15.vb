Imports System.Data.OleDb
Public Class Form15

    Private Sub Form15_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Copies the Guncel file into Tampon, opens the copy in a hidden Excel instance, sets its page
    ''' layout and only then shows Excel with the workbook open.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ExcelBekle.Visible = True
        ' Refresh paints the label at once, since this handler blocks the UI thread.
        ExcelBekle.Refresh()
        Dim workbook, excelApp, sheet As Object
        Try
            ' A failure here is swallowed; the label is shown again below.
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.CurrentDirectory + "\Tampon\guncels.xlsx")
        Catch ex As Exception
            ExcelBekle.Visible = False
        End Try
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Try
            ' Overwrites any earlier copy; on failure nothing is opened.
            My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.CurrentDirectory + "\Guncel\guncels.xlsx", My.Computer.FileSystem.CurrentDirectory + "\Tampon\guncels.xlsx", True)
        Catch ex As Exception
            MsgBox("          Bilgisayarinizda Su Anda Acilmis Herhangi Bir Excel Dosyaniz Varsa, Bu Excel Dosyalarinizi Kapatip Tekrar Deneyin.", MsgBoxStyle.OkOnly, "Excel Acma Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try
        excelApp = CreateObject("Excel.Application")
        excelApp.Visible = False
        Try
        workbook = excelApp.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory + "\Tampon\guncels.xlsx")
        sheet = workbook.Worksheets(1)
        ' Margins are in points; this landscape setting is replaced below.
        sheet.PageSetup.Orientation = 2
        sheet.PageSetup.TopMargin = 5
        sheet.PageSetup.BottomMargin = 5
        sheet.PageSetup.LeftMargin = 4
        sheet.PageSetup.RightMargin = 4

        ' Orientation 1 is portrait, the value in effect when Excel is shown.
        sheet.PageSetup.Orientation = 1
        ' Zoom must be False for the FitTo settings to apply; FitToPagesTall False leaves the page
        ' count down unlimited.
        If CheckBox1.Checked = True Then
            sheet.PageSetup.Zoom = False
            sheet.PageSetup.FitToPagesWide = 1
            sheet.PageSetup.FitToPagesTall = False
        End If

        sheet.Columns("C").AutoFit()
        Catch ex As Exception
            excelApp.DisplayAlerts = False
            excelApp.Quit()
            ExcelBekle.Visible = False
            Throw
        End Try
        ExcelBekle.Visible = False
        excelApp.Visible = True
        GC.Collect()
    End Sub
End Class
