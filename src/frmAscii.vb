''' <summary>
''' Shows a table of character codes 0 to 255 with their HTML entity text, lets the user copy the
''' selected row's entity to the clipboard, and also turns typed text into a list of character
''' codes. Load fills ListView1 with one row per code: the Chr label, the character and the entity
''' text. The selection and insert handlers read that third column back and take a row's index as
''' its code. Codes below 32 and code 127 are treated as not insertable in Load's bracketed entity
''' form, in SetDefault and in both handlers. The image list is created with the form, filled in
''' Load, handed to the list view and disposed when the form closes.
''' </summary>
Public Class frmAscii

    ''' <summary>
    ''' Holds the form icon as its only image, index 0, which every row shows.
    ''' </summary>
    Private TempImageList As New ImageList


    Private Sub frmAscii_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Releases the image list that Load filled and assigned to ListView1.
        TempImageList.Dispose()
    End Sub

    ''' <summary>
    ''' Copies the selected row's entity text to the clipboard when the row is insertable, and
    ''' otherwise disables the insert button. The first selected row wins; with nothing selected
    ''' iIndex stays -1, which fails the range test and disables the button.
    ''' </summary>
    Private Sub InsertSelectedItemText()
        Try
            With ListView1
                If .Items.Count > 0 Then
                    Dim iIndex As Integer = -1
                    Dim sASCIIChar As String = String.Empty
                    For x As Integer = 0 To .Items.Count - 1
                        If .Items(x).Selected Then
                            iIndex = x
                            sASCIIChar = .Items(x).SubItems(2).Text ' List View
                            Exit For
                        End If
                    Next



                    ' Same range rule as SetDefault and the selection handler: 31 and 127 are
                    ' refused, while 32 and 128 are accepted.
                    If iIndex >= 32 And iIndex <> 127 Then
                        btnInsertASCIICode.Enabled = True
                        If sASCIIChar <> String.Empty Then

                            ' Entity text without a bracket, such as "&#65;" for code 65, goes to
                            ' the clipboard as it is; bracketed text such as "&#38; (&amp;)" is
                            ' only split into its numeric and named parts here.
                            If InStr(sASCIIChar, "(") = 0 Then
                                My.Computer.Clipboard.SetText(sASCIIChar)
                                If (My.Computer.Clipboard.GetText = sASCIIChar) Then

                                End If
                            Else
                                Dim iXIndex() As String = Split(sASCIIChar, "(")
                                Dim tXNumeric As String = iXIndex(0).Trim()
                                Dim tXHex As String = iXIndex(1).Trim()
                                tXHex = Replace(tXHex, ")", "")
                            End If


                        End If

                    Else
                        btnInsertASCIICode.Enabled = False
                    End If
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "Fehler in tbbtnInsertASCIICode_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Resets the insert button's text and tooltip and always leaves the button disabled. With no
    ''' index, or with an insertable index, the generic insert caption is used; indices below 32 and
    ''' index 127 get the not-insertable caption.
    ''' </summary>
    Private Sub SetDefault(Optional iItemIndex As Integer = -1)
        With btnInsertASCIICode
            If iItemIndex > -1 Then
                If iItemIndex >= 32 And iItemIndex <> 127 Then
                    .Text = Space(4) + "Unicode-Zeichen einfügen"
                Else
                    .Text = Space(4) + "Zeichen nicht einfügbar"
                End If
            Else
                .Text = Space(4) + "Unicode-Zeichen einfügen"
            End If
            .ToolTipText = .Text
            .Enabled = False
        End With
    End Sub

    Private Sub btnInsertASCIICode_Click(sender As Object, e As EventArgs) Handles btnInsertASCIICode.Click
        InsertSelectedItemText()
    End Sub

    Private Sub ListView1_DoubleClick(sender As Object, e As EventArgs) Handles ListView1.DoubleClick
        InsertSelectedItemText()
    End Sub

    ''' <summary>
    ''' Keeps the insert button caption in step with the selection. For an insertable selected row
    ''' it shows the entity text, or both forms for a row like 38 whose text is "&amp;#38;
    ''' (&amp;amp;)": that text is split at "(", trimmed and stripped of ")", giving "&amp;#38;" and
    ''' "&amp;amp;". Deselected rows and control codes fall back to SetDefault with the row index,
    ''' and an empty list falls back to SetDefault without one.
    ''' </summary>
    Private Sub ListView1_ItemSelectionChanged(sender As Object, e As ListViewItemSelectionChangedEventArgs) Handles ListView1.ItemSelectionChanged
        Try

            With ListView1
                If .Items.Count > 0 Then
                    If e.IsSelected And e.ItemIndex >= 32 And e.ItemIndex <> 127 Then

                        Dim sAsciiCharakter As String = String.Empty
                        For x As Integer = 0 To .Items.Count - 1
                            If .Items(x).Selected Then
                                sAsciiCharakter = .Items(x).SubItems(2).Text ' List View
                                Exit For
                            End If
                        Next

                        btnInsertASCIICode.Enabled = True
                        If InStr(sAsciiCharakter, "(") = 0 Then

                            With btnInsertASCIICode
                                ' A single ampersand in ToolStrip text marks an access key. The
                                ' extra "&" before an entity such as "&#65;" forms "&&", which
                                ' displays the entity's own ampersand. Tooltips take the text
                                ' literally, so they get no extra "&".
                                .Text = Space(4) + "&" + sAsciiCharakter + " einfügen"
                                .ToolTipText = Space(4) + sAsciiCharakter + " in die Zwischenablage einfügen"
                            End With
                        Else
                            Dim ssAsciChars() As String = Split(sAsciiCharakter, "(")
                            Dim sNumIndex As String = ssAsciChars(0).Trim
                            Dim sHexIndex As String = ssAsciChars(1).Trim
                            sHexIndex = Replace(sHexIndex, ")", "")
                            With btnInsertASCIICode
                                ' Each of the two entities gets its own extra "&", for the same
                                ' access-key reason as above.
                                .Text = Space(4) + "&" + sNumIndex + " oder &" + sHexIndex + " einfügen"
                                .ToolTipText = Space(4) + sNumIndex + " oder " + sHexIndex + " in die Zwischenablage einfügen"
                            End With
                        End If


                    Else
                        SetDefault(e.ItemIndex)
                    End If

                Else
                    SetDefault()
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Exclamation, "Fehler in ListViewASCIITable_ItemSelectionChanged")
        End Try
    End Sub

    Private Sub btnBeenden_Click(sender As Object, e As EventArgs) Handles btnBeenden.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Lists the numeric code of each character in txtZeichen, one entry per character, and shows
    ''' how many there are. Str puts a leading space before non-negative numbers, so "Ab" lists "
    ''' 65" and " 98". Empty input gives an empty list and a count of 0.
    ''' </summary>
    Private Sub btnConv_Click(sender As Object, e As EventArgs) Handles btnConv.Click
        lstListe.Items.Clear()
        Dim i As Integer, sWort As String
        Dim Buchstabe As String, Zahl As Integer
        For i = 1 To Len(txtZeichen.Text)
            Buchstabe = Mid(txtZeichen.Text, i, 1)
            Zahl = Asc(Buchstabe)
            sWort = Str(Zahl)
            lstListe.Items.Add(sWort)
        Next i
        ' Format with an empty format string shows the count as a plain number.
        lblCount.Text = Format(lstListe.Items.Count, "")

    End Sub

    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles btnClear.Click
        lstListe.Items.Clear()
        txtZeichen.Clear()
    End Sub


    Private Sub frmAscii_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = My.Application.Info.AssemblyName + "ASCII-Tabelle"
        TempImageList.Images.Add(Me.Icon.ToBitmap())
        With ListView1
            .SmallImageList = TempImageList
            .FullRowSelect = True
            .GridLines = True
            .View = View.Details
            .Columns.Add("Code-Dez")
            .Columns.Add("Zeichen")
            .Columns.Add("Unicode Hex")

            ' Splits the form width over three columns. Me.Width / 3 is a Double that is rounded
            ' to Integer on assignment, so a 600 pixel form gives 190, and the columns get 185,
            ' 185 and 190.
            Dim iColWidth As Integer = (Me.Width / 3) - 10
            .Columns(0).Width = (iColWidth - 5)
            .Columns(1).Width = (iColWidth - 5)
            .Columns(2).Width = iColWidth

            .Items.Clear()
            ' One row per code from 0, so a row's index matches its code for the selection
            ' handlers.
            For a As Integer = 0 To 255
                Dim Zeichen As String
                Try


                    Zeichen = Chr(a)
                    .Items.Add("Chr(" & a & ")")
                    ' Code 32 is a space, so the character column shows a label instead of a blank
                    ' cell.
                    If a = 32 Then
                        .Items(.Items.Count - 1).SubItems.Add("[Leer]")
                    Else
                        .Items(.Items.Count - 1).SubItems.Add(Zeichen)
                    End If
                    ' HtmlEncode leaves most characters unchanged; the comparisons below choose
                    ' the entity column's text from what it returns.
                    Dim tEditZeichen As String = System.Net.WebUtility.HtmlEncode(Zeichen)

                    ' Numeric entity built from the code; for example, 65 gives "&#65;".
                    Dim tNumEntity As String = "&#" & Format(a, "0#") & ";"

                    ' Unchanged characters get the numeric entity. For codes below 32 and code 127
                    ' it is wrapped in "( )", which the handlers never split because they refuse
                    ' those rows.
                    If tEditZeichen = Zeichen Then
                        If a >= 32 And a <> 127 Then
                            .Items(.Items.Count - 1).SubItems.Add(tNumEntity)
                        Else
                            .Items(.Items.Count - 1).SubItems.Add("( " + tNumEntity + " )")
                        End If
                    Else
                        ' When the encoder has already produced the numeric entity, it is shown
                        ' once rather than twice.
                        If tEditZeichen = tNumEntity Then
                            .Items(.Items.Count - 1).SubItems.Add(tEditZeichen)
                        Else
                            ' For example, 38 gives "&#38; (&amp;)".
                            .Items(.Items.Count - 1).SubItems.Add(tNumEntity + " (" + tEditZeichen + ")")
                        End If
                    End If

                    .Items(.Items.Count - 1).ImageIndex = 0
                Catch ex As Exception
                    ' If building a row throws, an error row naming that code is added instead.
                    .Items.Add("Fehler in " & a)
                End Try
            Next
        End With
    End Sub
End Class
