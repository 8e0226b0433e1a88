Public Class dlgDTXRegMissing

    ''' <summary>
    ''' Argument order (data, program, doc, tutor) differs from the on-screen order, so callers must
    ''' match by name.
    ''' </summary>
    Public Sub New(ByVal PATH As String, ByVal EXEPATH As String, ByVal DOCPATH As String, ByVal TUTORPATH As String)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        ' Passed-in values are shown as given; only browsed folders get the trailing "\".
        txtEXEPATH.Text = EXEPATH
        txtPATH.Text = PATH
        txtDOCPATH.Text = DOCPATH
        txtTUTORPATH.Text = TUTORPATH

    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' The caller reads this result from ShowDialog.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnEXEPATHbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEXEPATHbrowse.Click

        ' Cancelling the browser keeps whatever is already typed.
        If fbdEXEPATHbrowser.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtEXEPATH.Text = addBackslash(fbdEXEPATHbrowser.SelectedPath)
        End If

    End Sub

    Private Sub btnPATHbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPATHbrowse.Click

        If fbdPATHbrowser.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtPATH.Text = addBackslash(fbdPATHbrowser.SelectedPath)
        End If

    End Sub

    Private Sub btnDOCPATHbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDOCPATHbrowse.Click

        If fbdDOCPATHbrowser.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtDOCPATH.Text = addBackslash(fbdDOCPATHbrowser.SelectedPath)
        End If

    End Sub

    Private Sub btnTUTORPATHbrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTUTORPATHbrowse.Click

        If fbdTUTORPATHbrowser.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtTUTORPATH.Text = addBackslash(fbdTUTORPATHbrowser.SelectedPath)
        End If

    End Sub

    ''' <summary>
    ''' Browsed folders normally come back without a trailing "\"; adding one lets callers append file
    ''' names directly, e.g. "C:\Data" becomes "C:\Data\", while a drive root like "C:\" is left as is.
    ''' </summary>
    Private Function addBackslash(ByVal path As String) As String

        ' ---------------------------------
        ' adds the "\" to the end of a path
        ' if it doesn't aready end in one
        ' ---------------------------------

        If Not path.EndsWith("\") Then
            path &= "\"
        End If

        Return path

    End Function

End Class
