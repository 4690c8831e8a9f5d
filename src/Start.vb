''' <summary>
''' Starts one of the forms. The first argument names it (Stud, Ostad, Dars or Barnameh); a
''' second one goes into its Tag, the key of the record to edit.
''' </summary>
Module Start

    Public Sub Main(ByVal args() As String)
        Dim frm As System.Windows.Forms.Form = Nothing
        If args.Length > 0 Then
            Select Case args(0)
                Case "Stud" : frm = New frmAddStud
                Case "Ostad" : frm = New frmAddOstad
                Case "Dars" : frm = New frmAddDars
                Case "Barnameh" : frm = New frmAddBarnameh
            End Select
        End If
        If frm Is Nothing Then
            Console.WriteLine("usage: University.exe Stud|Ostad|Dars|Barnameh [key of the record to edit]")
            Environment.Exit(1)
        End If
        If args.Length > 1 Then frm.Tag = args(1)
        System.Windows.Forms.Application.Run(frm)
    End Sub

End Module
