''' <summary>
''' The program's shared variables, and its start.
''' </summary>
Public Module Module1

    ' D(I) is kept in record I + 3 of savefile; D(1) is the unit system (1 for tf, 2 for kN).
    Public D(229) As Double
    Public filenum As Integer
    Public J As Integer
    Public I1, I2, I3 As Integer
    Public NEW3 As Integer
    Public savefile As String
    Public FFORM2, FFORM3 As String
    Public Msg As MsgBoxResult

    ''' <summary>
    ''' Opens Form3 on the data file named by the first argument, or on MARUTA3.DAT in the current
    ''' folder. A file that does not exist yet, or holds no records, starts Form3 blank; any other
    ''' gives D(1) first.
    ''' </summary>
    Public Sub Main(ByVal args() As String)
        savefile = If(args.Length > 0, args(0), "MARUTA3.DAT")
        If Not System.IO.File.Exists(savefile) OrElse FileLen(savefile) = 0 Then
            FFORM2 = "OLD"
        Else
            filenum = FreeFile()
            FileOpen(filenum, savefile, OpenMode.Random)
            FileGet(filenum, D(1), 1 + 3)
            FileClose(filenum)
        End If
        Application.Run(New Form3())
    End Sub

End Module
