' Hosts the program's work screens inside the anaEkran panel of the main window, showing one
' screen at a time, and remembers the window size between runs. Every toolbar click handler
' follows the same flow. It looks through the registered screens in acikForm, from index 1 to
' acikFormSayisi, for one whose Tag matches that screen's code. It shows that screen and hides the
' others, or creates, embeds and registers a new instance when none matches. aktifForm is set to
' the screen just shown, and the resize handlers stretch screens to fill anaEkran. Load restores
' the saved size from the current user's registry and opens the formula search screen, and closing
' writes the size back.
Imports DevExpress.XtraEditors
Imports Microsoft.Win32

''' <summary>
''' The handlers share three values. acikFormSayisi counts the embedded screens, acikForm holds them
''' starting at index 1 (index 0 is never read here), and aktifForm is the visible one. Screens are
''' told apart by their Tag: frmBases 100, frmSeries 200, frmColorSeries 300, frmComponents 400,
''' frmRecipes 500, frmShowFormula 600 and frmDatabase 700. A screen class whose Tag did not match
''' its code would get a new instance on every click.
''' </summary>
Public Class frmMain

#Region "Main Form Events"

    ''' <summary>
    ''' Encodes the window size as a fixed eight-character string so that Load can split it by
    ''' position: four digits of width, then four of height. For example, 1024 by 768 becomes
    ''' "10240768". A maximized window is stored as the marker "99999999" instead of its maximized
    ''' bounds.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Dim sScrStatus As String

        If Me.WindowState = FormWindowState.Maximized Then
            sScrStatus = "99999999"
        Else
            sScrStatus = (Format$(Me.Width, "0000") & Format$(Me.Height, "0000"))
        End If

        ' frmMain_Load reads the same key and value name back, so a change to either here needs
        ' the same change there.
        WriteRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "MainW", sScrStatus)

    End Sub

    ''' <summary>
    ''' Resets the open-screen count, restores the window size and sets the title. It then opens the
    ''' formula search screen through cmdSearch_Click, so that screen is the first one shown.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        ' Starting at zero makes the first screen request take the create-new branch of its
        ' handler instead of searching acikForm.
        acikFormSayisi = 0

        ''**********************************Set Screen size
        Dim sScrStatus As String
        Dim Height, Width As Integer

        sScrStatus = ReadRegistry(Registry.CurrentUser, "Software\Jalviren\Galdeza", "MainW", Nothing)
        ' Three values open the window maximized: the marker written at closing, and the YOK or
        ' ERR results checked below. Any other value is read as the eight-digit width-height
        ' string.
        If sScrStatus = "99999999" Then
            Me.WindowState = FormWindowState.Maximized
        Else
            ' This code treats YOK and ERR from ReadRegistry as meaning no saved size is
            ' available.
            If sScrStatus = "YOK" Or sScrStatus = "ERR" Then
                Me.WindowState = FormWindowState.Maximized
            Else
                ' Mid$ takes characters 1 to 4 and 5 to 8, and each is converted to Integer on
                ' assignment. For "10240768" this gives Width 1024 and Height 768. Text that is
                ' not a number makes the conversion throw.
                Width = Mid$(sScrStatus, 1, 4)
                Height = Mid$(sScrStatus, 5, 4)
                Me.Width = Width
                Me.Height = Height
                ' Centering comes after sizing, so the window is placed according to its restored
                ' size.
                Me.CenterToScreen()
            End If
        End If


        ' Only the major and minor parts of the assembly version appear in the title; for example,
        ' version 2.3 shows as "( v.2.3 )".
        Me.Text = "Galdeza -  P-Color Matching System" & "   ( v." & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & " )"
        ' Load passes its own sender and e, which cmdSearch_Click never reads.
        Call cmdSearch_Click(sender, e)

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

#End Region

#Region "*****************  cmdExit"

    ''' <summary>
    ''' Closing raises frmMain_FormClosing, which saves the window size.
    ''' </summary>
    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

#End Region

#Region "*****************  cmdBasesMain"

    ''' <summary>
    ''' Shows the frmBases screen (Tag 100) in anaEkran. With no screens registered it creates one
    ''' straight away. Otherwise it returns at once if that screen is already active. If not, it
    ''' walks acikForm, showing the matching screen and hiding every other one, and creates a new
    ''' frmBases only when none matched. Other screens are hidden, not closed, so their contents are
    ''' still there when the user switches back.
    ''' </summary>
    Private Sub cmdBasesMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBasesMain.Click

        Dim idx As Integer
        Dim bAcik As Boolean

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        If acikFormSayisi = 0 Then
            Dim newForm As frmBases = New frmBases()

            ' A screen is a child control of anaEkran, not a window of its own.
            newForm.TopLevel = False
            ' The form is shown and added to anaEkran before txtBaseName gets focus, because a
            ' control that is not visible cannot take focus.
            newForm.Show()
            Me.anaEkran.Controls.Add(newForm)
            newForm.txtBaseName.Focus()

            ' The count goes up before the store because acikForm is used from index 1. The array
            ' grows only when its length no longer exceeds the new count; for example, a
            ' one-element array and a count of 1 is ReDimmed to upper bound 1, length 2.
            acikFormSayisi = acikFormSayisi + 1
            If acikFormSayisi >= acikForm.GetLength(0) Then
                ReDim Preserve acikForm(acikFormSayisi)
            End If
            acikForm(acikFormSayisi) = newForm
            aktifForm = newForm
            ' The screen is sized to fill anaEkran. Later changes come from the resize handlers,
            ' or from this handler when the screen is shown again.
            newForm.Width = Me.anaEkran.Width
            newForm.Height = Me.anaEkran.Height
        Else
            ' If the bases screen is already active, there is nothing to show or hide. The cursor
            ' is reset before leaving because the normal reset at the end is skipped.
            If aktifForm.Tag = 100 Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            bAcik = False
            ' Every registered screen is visited. The matching one is shown, made active and
            ' resized, and all others are hidden. If several screens carried Tag 100, the last one
            ' found would end up as aktifForm.
            For idx = 1 To acikFormSayisi
                If acikForm(idx).Tag = 100 Then
                    bAcik = True
                    acikForm(idx).Show()
                    aktifForm = acikForm(idx)
                    aktifForm.Width = Me.anaEkran.Width
                    aktifForm.Height = Me.anaEkran.Height
                Else
                    acikForm(idx).Hide()
                End If
            Next idx

            ' Reached only when no registered screen has Tag 100. ReDim Preserve sets the upper
            ' bound to the new count, keeping earlier entries, and the new screen is stored in
            ' that last slot.
            If Not bAcik Then
                Dim newForm As frmBases = New frmBases()

                newForm.TopLevel = False
                newForm.Show()
                Me.anaEkran.Controls.Add(newForm)
                newForm.txtBaseName.Focus()

                acikFormSayisi = acikFormSayisi + 1
                ReDim Preserve acikForm(acikFormSayisi)
                acikForm(acikFormSayisi) = newForm
                aktifForm = newForm
                newForm.Width = Me.anaEkran.Width
                newForm.Height = Me.anaEkran.Height
            End If
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

#End Region

#Region "*****************  cmdSeriesMain"

    ''' <summary>
    ''' Only the active screen is stretched to the new anaEkran size; hidden screens are resized
    ''' when a button handler shows them again. The count check matters because Load sets Width and
    ''' Height before any screen exists, which raises this event while aktifForm is still unset.
    ''' </summary>
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        If acikFormSayisi > 0 Then
            aktifForm.Width = Me.anaEkran.Width
            aktifForm.Height = Me.anaEkran.Height
        End If

    End Sub

    ''' <summary>
    ''' Same show-or-create flow as cmdBasesMain_Click, for frmSeries screens marked with Tag 200,
    ''' with focus going to their txtBaseName.
    ''' </summary>
    Private Sub cmdSeriesMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSeriesMain.Click

        Dim idx As Integer
        Dim bAcik As Boolean

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        If acikFormSayisi = 0 Then
            Dim newForm As frmSeries = New frmSeries()

            newForm.TopLevel = False
            newForm.Show()
            Me.anaEkran.Controls.Add(newForm)
            newForm.txtBaseName.Focus()

            acikFormSayisi = acikFormSayisi + 1
            If acikFormSayisi >= acikForm.GetLength(0) Then
                ReDim Preserve acikForm(acikFormSayisi)
            End If
            acikForm(acikFormSayisi) = newForm
            aktifForm = newForm
            newForm.Width = Me.anaEkran.Width
            newForm.Height = Me.anaEkran.Height
        Else
            ' Tag 200 is the series screen's code; returning here keeps an already visible series
            ' screen as it is.
            If aktifForm.Tag = 200 Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            bAcik = False
            For idx = 1 To acikFormSayisi
                If acikForm(idx).Tag = 200 Then
                    bAcik = True
                    acikForm(idx).Show()
                    aktifForm = acikForm(idx)
                    aktifForm.Width = Me.anaEkran.Width
                    aktifForm.Height = Me.anaEkran.Height
                Else
                    acikForm(idx).Hide()
                End If
            Next idx

            If Not bAcik Then
                Dim newForm As frmSeries = New frmSeries()

                newForm.TopLevel = False
                newForm.Show()
                Me.anaEkran.Controls.Add(newForm)
                newForm.txtBaseName.Focus()

                acikFormSayisi = acikFormSayisi + 1
                ReDim Preserve acikForm(acikFormSayisi)
                acikForm(acikFormSayisi) = newForm
                aktifForm = newForm
                newForm.Width = Me.anaEkran.Width
                newForm.Height = Me.anaEkran.Height
            End If
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

#End Region

#Region "***************** cmdColorSeriesMain"


    ''' <summary>
    ''' Same show-or-create flow as cmdBasesMain_Click, for frmColorSeries screens marked with Tag
    ''' 300, focusing their txtBaseName.
    ''' </summary>
    Private Sub cmdColorSeriesMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColorSeriesMain.Click

        Dim idx As Integer
        Dim bAcik As Boolean

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        If acikFormSayisi = 0 Then
            Dim newForm As frmColorSeries = New frmColorSeries()

            newForm.TopLevel = False
            newForm.Show()
            Me.anaEkran.Controls.Add(newForm)
            newForm.txtBaseName.Focus()

            acikFormSayisi = acikFormSayisi + 1
            If acikFormSayisi >= acikForm.GetLength(0) Then
                ReDim Preserve acikForm(acikFormSayisi)
            End If
            acikForm(acikFormSayisi) = newForm
            aktifForm = newForm
            newForm.Width = Me.anaEkran.Width
            newForm.Height = Me.anaEkran.Height
        Else
            If aktifForm.Tag = 300 Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            bAcik = False
            For idx = 1 To acikFormSayisi
                If acikForm(idx).Tag = 300 Then
                    bAcik = True
                    acikForm(idx).Show()
                    aktifForm = acikForm(idx)
                    aktifForm.Width = Me.anaEkran.Width
                    aktifForm.Height = Me.anaEkran.Height
                Else
                    acikForm(idx).Hide()
                End If
            Next idx

            If Not bAcik Then
                Dim newForm As frmColorSeries = New frmColorSeries()

                newForm.TopLevel = False
                newForm.Show()
                Me.anaEkran.Controls.Add(newForm)
                newForm.txtBaseName.Focus()

                acikFormSayisi = acikFormSayisi + 1
                ReDim Preserve acikForm(acikFormSayisi)
                acikForm(acikFormSayisi) = newForm
                aktifForm = newForm
                newForm.Width = Me.anaEkran.Width
                newForm.Height = Me.anaEkran.Height
            End If
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

#End Region

#Region "*****************  Components"

    ''' <summary>
    ''' Same show-or-create flow as cmdBasesMain_Click, for frmComponents screens marked with Tag
    ''' 400. Focus goes to txtCode rather than txtBaseName.
    ''' </summary>
    Private Sub cmdComponents_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdComponents.Click

        Dim idx As Integer
        Dim bAcik As Boolean

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        If acikFormSayisi = 0 Then
            Dim newForm As frmComponents = New frmComponents()

            newForm.TopLevel = False
            newForm.Show()
            Me.anaEkran.Controls.Add(newForm)
            newForm.txtCode.Focus()

            acikFormSayisi = acikFormSayisi + 1
            If acikFormSayisi >= acikForm.GetLength(0) Then
                ReDim Preserve acikForm(acikFormSayisi)
            End If
            acikForm(acikFormSayisi) = newForm
            aktifForm = newForm
            newForm.Width = Me.anaEkran.Width
            newForm.Height = Me.anaEkran.Height
        Else
            If aktifForm.Tag = 400 Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            bAcik = False
            For idx = 1 To acikFormSayisi
                If acikForm(idx).Tag = 400 Then
                    bAcik = True
                    acikForm(idx).Show()
                    aktifForm = acikForm(idx)
                    aktifForm.Width = Me.anaEkran.Width
                    aktifForm.Height = Me.anaEkran.Height
                Else
                    acikForm(idx).Hide()
                End If
            Next idx

            If Not bAcik Then
                Dim newForm As frmComponents = New frmComponents()

                newForm.TopLevel = False
                newForm.Show()
                Me.anaEkran.Controls.Add(newForm)
                newForm.txtCode.Focus()

                acikFormSayisi = acikFormSayisi + 1
                ReDim Preserve acikForm(acikFormSayisi)
                acikForm(acikFormSayisi) = newForm
                aktifForm = newForm
                newForm.Width = Me.anaEkran.Width
                newForm.Height = Me.anaEkran.Height
            End If
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

#End Region

#Region "*****************  cmdRecipes"

    ''' <summary>
    ''' Same show-or-create flow for frmRecipes (Tag 500), with one addition: an existing recipes
    ''' screen is refreshed when it is brought back. Unlike most of the other handlers, no control
    ''' is given focus here.
    ''' </summary>
    Private Sub cmdRecipes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRecipes.Click

        Dim idx As Integer, bAcik As Boolean
        ' These remain Nothing unless the search below finds the matching combo box, and they are
        ' passed to UpdateScreenInfos either way.
        Dim cmbBase, cmbSeries As ImageComboBoxEdit
        Dim cmbColor As ImageComboBoxEdit

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        If acikFormSayisi = 0 Then
            Dim newForm As frmRecipes = New frmRecipes()

            newForm.TopLevel = False
            newForm.Show()
            Me.anaEkran.Controls.Add(newForm)

            acikFormSayisi = acikFormSayisi + 1
            If acikFormSayisi >= acikForm.GetLength(0) Then
                ReDim Preserve acikForm(acikFormSayisi)
            End If
            acikForm(acikFormSayisi) = newForm
            aktifForm = newForm
            newForm.Width = Me.anaEkran.Width
            newForm.Height = Me.anaEkran.Height
        Else
            If aktifForm.Tag = 500 Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            bAcik = False
            For idx = 1 To acikFormSayisi
                If acikForm(idx).Tag = 500 Then
                    bAcik = True
                    acikForm(idx).Show()

                    ' Walks a fixed nesting: TableLayoutPanel, then a GroupBox inside it, then a
                    ' TableLayoutPanel inside that, then the ImageComboBoxEdit controls, picked by
                    ' Tag 501, 502 and 503. A combo box placed anywhere else in the layout is not
                    ' found. Rearranging the recipes form therefore means keeping this path or
                    ' changing this loop with it.
                    For Each child As Control In acikForm(idx).Controls
                        If TypeOf (child) Is TableLayoutPanel Then
                            For Each childtable As Control In child.Controls
                                If TypeOf (childtable) Is System.Windows.Forms.GroupBox Then
                                    For Each childcmb As Control In childtable.Controls
                                        If TypeOf (childcmb) Is TableLayoutPanel Then
                                            For Each child_X As Control In childcmb.Controls

                                                If TypeOf (child_X) Is ImageComboBoxEdit Then
                                                    If child_X.Tag = 501 Then
                                                        cmbBase = child_X
                                                    ElseIf child_X.Tag = 502 Then
                                                        cmbSeries = child_X
                                                    ElseIf child_X.Tag = 503 Then
                                                        cmbColor = child_X
                                                    End If
                                                End If
                                            Next
                                        End If
                                    Next
                                ElseIf TypeOf (childtable) Is System.Windows.Forms.Label Then
                                    ' A Label sitting directly in the outer TableLayoutPanel with
                                    ' Tag 504 has its numeric text raised by one each time the
                                    ' screen is reshown; for example, "3" becomes "4". CLng throws
                                    ' if the text is not a number.
                                    If childtable.Tag = 504 Then
                                        childtable.Text = CLng(childtable.Text) + 1
                                    End If
                                End If
                            Next
                        End If
                    Next

                    ' Called only after the whole control tree has been searched, so each combo
                    ' box found has been assigned. The screen is made active and resized after
                    ' this call.
                    Call UpdateScreenInfos(cmbBase, cmbSeries, cmbColor)

                    aktifForm = acikForm(idx)
                    aktifForm.Width = Me.anaEkran.Width
                    aktifForm.Height = Me.anaEkran.Height

                Else
                    acikForm(idx).Hide()
                End If
            Next idx

            If Not bAcik Then
                Dim newForm As frmRecipes = New frmRecipes()

                newForm.TopLevel = False
                newForm.Show()
                Me.anaEkran.Controls.Add(newForm)

                acikFormSayisi = acikFormSayisi + 1
                ReDim Preserve acikForm(acikFormSayisi)
                acikForm(acikFormSayisi) = newForm
                aktifForm = newForm
                newForm.Width = Me.anaEkran.Width
                newForm.Height = Me.anaEkran.Height
            End If
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

#End Region

#Region "*****************  cmdSearch"


    ''' <summary>
    ''' Same show-or-create flow as cmdBasesMain_Click, for frmShowFormula screens marked with Tag
    ''' 600, focusing their cmbBase. frmMain_Load also calls this handler, so this screen is open
    ''' from start-up.
    ''' </summary>
    Private Sub cmdSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSearch.Click

        Dim idx As Integer
        Dim bAcik As Boolean

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        If acikFormSayisi = 0 Then
            Dim newForm As frmShowFormula = New frmShowFormula()

            newForm.TopLevel = False
            newForm.Show()
            Me.anaEkran.Controls.Add(newForm)
            newForm.cmbBase.Focus()

            acikFormSayisi = acikFormSayisi + 1
            If acikFormSayisi >= acikForm.GetLength(0) Then
                ReDim Preserve acikForm(acikFormSayisi)
            End If
            acikForm(acikFormSayisi) = newForm
            aktifForm = newForm
            newForm.Width = Me.anaEkran.Width
            newForm.Height = Me.anaEkran.Height
        Else
            ' At start-up this check is not reached, because Load resets the count to zero and the
            ' create branch runs.
            If aktifForm.Tag = 600 Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            bAcik = False
            For idx = 1 To acikFormSayisi
                If acikForm(idx).Tag = 600 Then
                    bAcik = True
                    acikForm(idx).Show()
                    aktifForm = acikForm(idx)
                    aktifForm.Width = Me.anaEkran.Width
                    aktifForm.Height = Me.anaEkran.Height
                Else
                    acikForm(idx).Hide()
                End If
            Next idx

            If Not bAcik Then
                Dim newForm As frmShowFormula = New frmShowFormula()

                newForm.TopLevel = False
                newForm.Show()
                Me.anaEkran.Controls.Add(newForm)
                newForm.cmbBase.Focus()

                acikFormSayisi = acikFormSayisi + 1
                ReDim Preserve acikForm(acikFormSayisi)
                acikForm(acikFormSayisi) = newForm
                aktifForm = newForm
                newForm.Width = Me.anaEkran.Width
                newForm.Height = Me.anaEkran.Height
            End If
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

#End Region

#Region "*****************  cmdBasesMain"

    ''' <summary>
    ''' Handles the Resize event of the cmdBasesMain control, not the main form. Unlike
    ''' frmMain_Resize, it stretches every registered screen, hidden or visible, to the current
    ''' anaEkran size.
    ''' </summary>
    Private Sub cmdBasesMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdBasesMain.Resize
        Dim idx

        If acikFormSayisi > 0 Then
            For idx = 1 To acikFormSayisi
                acikForm(idx).Width = Me.anaEkran.Width
                acikForm(idx).Height = Me.anaEkran.Height
            Next idx
        End If

    End Sub

#End Region

#Region "*****************  Database"

    ''' <summary>
    ''' Same show-or-create flow as cmdBasesMain_Click, for frmDatabase screens marked with Tag 700.
    ''' No control is given focus after the screen is created.
    ''' </summary>
    Private Sub cmdDatabase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDatabase.Click

        Dim idx As Integer
        Dim bAcik As Boolean

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor

        If acikFormSayisi = 0 Then
            Dim newForm As frmDatabase = New frmDatabase()

            newForm.TopLevel = False
            newForm.Show()
            Me.anaEkran.Controls.Add(newForm)

            acikFormSayisi = acikFormSayisi + 1
            If acikFormSayisi >= acikForm.GetLength(0) Then
                ReDim Preserve acikForm(acikFormSayisi)
            End If
            acikForm(acikFormSayisi) = newForm
            aktifForm = newForm
            newForm.Width = Me.anaEkran.Width
            newForm.Height = Me.anaEkran.Height
        Else
            ' Tag 700 is the database screen's code; returning keeps the active database screen
            ' untouched.
            If aktifForm.Tag = 700 Then
                Me.Cursor = System.Windows.Forms.Cursors.Default
                Exit Sub
            End If
            bAcik = False
            For idx = 1 To acikFormSayisi
                If acikForm(idx).Tag = 700 Then
                    bAcik = True
                    acikForm(idx).Show()
                    aktifForm = acikForm(idx)
                    aktifForm.Width = Me.anaEkran.Width
                    aktifForm.Height = Me.anaEkran.Height
                Else
                    acikForm(idx).Hide()
                End If
            Next idx

            ' Reached only when no registered screen has Tag 700. The new screen is appended at
            ' the new count after the array is extended.
            If Not bAcik Then
                Dim newForm As frmDatabase = New frmDatabase()

                newForm.TopLevel = False
                newForm.Show()
                Me.anaEkran.Controls.Add(newForm)

                acikFormSayisi = acikFormSayisi + 1
                ReDim Preserve acikForm(acikFormSayisi)
                acikForm(acikFormSayisi) = newForm
                aktifForm = newForm
                newForm.Width = Me.anaEkran.Width
                newForm.Height = Me.anaEkran.Height
            End If
        End If

        Me.Cursor = System.Windows.Forms.Cursors.Default

    End Sub

#End Region

End Class
