' Holds the main form's event handlers for transports, clients, parcels and anomalies, all kept in
' one shared TransportDataSet that the table adapters fill at load. Transports are edited through
' TrasportiBindingSource and saved or deleted with TrasportiTableAdapter. State changes by barcode
' or by checked grid rows are sent to the database with CambiaStato and followed by a reload of
' Trasporti. Tab changes in both tab controls pass through esistonoDatiPendenti, which cancels
' them while the data set holds unsaved changes. Tab-separated files are bulk-inserted by
' caricaRigheFileTrasporti, and attachments become rows of Allegati.
Imports System.Data.SqlClient
Imports System.IO

Namespace Transport
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the update check first, then loads the data set, then sets up the grids and tab pages.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim au As New AutoUpdate.AutoUpdate
        ' When this returns True the form closes before any table is filled, and nothing below
        ' runs. The close is posted: under Mono a form closed while its Load runs breaks Show.
        If au.AutoUpdate("", RemotePath, RemoteIPPing) = True Then
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
            Return
        End If

        ' Every table is filled here once. Later handlers refill only Trasporti, so the other
        ' tables keep what they held at load.
        Me.TrasportiTableAdapter.Fill(Me.TransportDataSet.Trasporti)
        Me.AllegatiTableAdapter.Fill(Me.TransportDataSet.Allegati)
        Me.AnagraficaTableAdapter.Fill(Me.TransportDataSet.Anagrafica)
        Me.PacchiTableAdapter.Fill(Me.TransportDataSet.Pacchi)
        Me.AnomalieTableAdapter.Fill(Me.TransportDataSet.Anomalie)

        ' The form opens with the transport fields read-only; btnNuovo and btnModifica are the
        ' only handlers here that unlock them.
        uiMainTab.SelectedIndex = 0

        SetTextBoxEnable(uiTRNuovo, False)


        'Preparazione griglie
        InitGridEX(grdTrasporti)
        InitGridEX(grdClienti)
        InitGridEX(grdPacchi)
        InitGridEX(grdAnomalie)

        ' The form opens on the transports tab with the history page selected.
        uiMainTab.SelectedIndex = tabTrasporti.Index
        uiTrasporti.SelectedIndex = uiTRStorico.Index

    End Sub

    ''' <summary>
    ''' Walks the control tree under Node depth-first. TextBoxes become read-only, so their text can
    ''' still be selected and copied, while DateTimePickers are disabled because they have no
    ''' read-only mode. Only controls that are neither are searched for children, so a container
    ''' nested at any depth is reached.
    ''' </summary>
    Private Sub SetTextBoxEnable(ByVal Node As Control, ByVal value As Boolean)
        For Each ctrl As Control In Node.Controls
            If TypeOf ctrl Is TextBox Then
                DirectCast(ctrl, TextBox).ReadOnly = Not value
            ElseIf TypeOf ctrl Is DateTimePicker Then
                DirectCast(ctrl, DateTimePicker).Enabled = value
            ElseIf ctrl.Controls.Count > 0 Then
                SetTextBoxEnable(ctrl, value)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Grids get automatic filtering; ID and STATO columns are hidden, SELEZIONE stays fully
    ''' selectable, and every other column is sized to fit.
    ''' </summary>
    Private Sub InitGridEX(ByVal grd As Janus.Windows.GridEX.GridEX)
        grd.FilterMode = Janus.Windows.GridEX.FilterMode.Automatic
        For Each colonna As Janus.Windows.GridEX.GridEXColumn In grd.RootTable.Columns
            ' Keys are compared in upper case, so "Id", "id" and "ID" all match.
            If colonna.Key.ToUpper = "ID" Then
                colonna.Visible = False
            ElseIf colonna.Key.ToUpper = "STATO" Then
                colonna.Visible = False
            ElseIf colonna.Key.ToUpper = "SELEZIONE" Then
                colonna.Selectable = True
                colonna.SelectableCells = Janus.Windows.GridEX.SelectableCells.AllCells
            Else
                ' Only these columns are auto-sized; hidden and SELEZIONE columns keep the width
                ' they already have.
                colonna.Selectable = True
                colonna.SelectableCells = CType(4, Janus.Windows.GridEX.SelectableCells)
                colonna.AutoSize()
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns True when leaving the current page must be blocked: either the data set holds
    ''' unsaved changes or ending the edit threw. On False it also locks the transport fields again.
    ''' </summary>
    Private Function esistonoDatiPendenti() As Boolean
        Try
            ' Pushes any edit still open in the bound controls into its row, so HasChanges sees
            ' it.
            TrasportiBindingSource.EndEdit()
            ' HasChanges looks at every table of the data set, so pending rows in Allegati or any
            ' other table block the tab change too.
            If TransportDataSet.HasChanges Then
                frmMsgBox.MostraMessaggio("Salva i dati prima di uscire!", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
                Return True
            End If
            SetTextBoxEnable(uiTRNuovo, False)
            Return False
        Catch ex As Exception
            ' An error while ending the edit, for example a column constraint, is shown and
            ' counted as pending data, so the tab change is cancelled.
            frmMsgBox.MostraMessaggio(ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Adds a row to Trasporti and unlocks the fields for it. The row stays pending until btnSalva
    ''' or btnCancella, and while it is pending esistonoDatiPendenti blocks every tab change.
    ''' </summary>
    Private Sub btnNuovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNuovo.Click
        ' Mono's AddNew leaves Position on the row that was current; .NET moves it to the new row.
        Me.TrasportiBindingSource.Position = Me.TrasportiBindingSource.IndexOf(Me.TrasportiBindingSource.AddNew())
        SetTextBoxEnable(uiTRNuovo, True)
        ' Current is the new row only because the position was moved to it just above.
        Dim r As DataRowView = TrasportiBindingSource.Current
        ' The ID is made on the client as a new Guid, since no field on the page fills it and the
        ' grids hide it.
        r("ID") = Guid.NewGuid
        frmMsgBox.MostraMessaggio("Compila il nuovo trasporto e salva i dati altrimenti premi il tasto cancella!", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        Me.NumeroTextBox.Focus()
        Me.NumeroTextBox.SelectAll()
    End Sub

    ''' <summary>
    ''' Sends Trasporti to the database and then locks the fields. Any error is shown both in
    ''' frmMsgBox and in a plain MsgBox, and the pending changes remain for another attempt.
    ''' </summary>
    Private Sub btnSalva_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalva.Click
        Try
            Cursor = Cursors.WaitCursor
            TrasportiBindingSource.EndEdit()
            ' Update writes the inserted, changed and deleted rows of Trasporti only; other tables
            ' keep their pending state.
            TrasportiTableAdapter.Update(TransportDataSet.Trasporti)
            TransportDataSet.Trasporti.AcceptChanges()
            SetTextBoxEnable(uiTRNuovo, False)
            frmMsgBox.MostraMessaggio("Salvataggio completato!", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        Catch ex As Exception
            Cursor = Cursors.Default
            frmMsgBox.MostraMessaggio(ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the current transport only after a Yes; the row is removed from the binding source
    ''' first and then written to the database.
    ''' </summary>
    Private Sub btnCancella_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancella.Click
        If frmMsgBox.MostraMessaggio("Sei sicuro di cancellare il trasporto?", frmMsgBox.tipoFinestra.SiNo, frmMsgBox.defaultposition.No) Then
            ' The row view is taken before RemoveCurrent, because afterwards Current no longer
            ' points at it and the catch needs it to undo the delete.
            Dim r As DataRowView = TrasportiBindingSource.Current
            TrasportiBindingSource.RemoveCurrent()
            Try
                TrasportiTableAdapter.Update(TransportDataSet.Trasporti)
                ' AcceptChanges here applies to every table of the data set, not only Trasporti.
                TransportDataSet.AcceptChanges()
                SetTextBoxEnable(uiTRNuovo, False)
            Catch ex As Exception
                ' A delete that the database refuses is undone here, so it doesn't stay pending.
                r.Row.RejectChanges()
                frmMsgBox.MostraMessaggio(ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Only unlocks the fields on the current row; the change reaches the database through
    ''' btnSalva, and until then the pending edit blocks tab changes.
    ''' </summary>
    Private Sub btnModifica_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModifica.Click
        frmMsgBox.MostraMessaggio("Ora puoi modificare il trasporto!", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        SetTextBoxEnable(uiTRNuovo, True)
        Me.NumeroTextBox.Focus()
        Me.NumeroTextBox.SelectAll()
    End Sub

    ''' <summary>
    ''' Opens the edit page of the transports tab for the row that was double-clicked.
    ''' </summary>
    Private Sub grdTrasporti_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles grdTrasporti.DoubleClick
        uiMainTab.SelectedIndex = tabTrasporti.Index
        uiTrasporti.SelectedIndex = uiTRNuovo.Index
    End Sub


    ''' <summary>
    ''' Runs before either page of the main tab is shown; setting e.Cancel keeps the current page
    ''' selected when data is pending.
    ''' </summary>
    Private Sub uiMainTab_ChangingSelectedTab(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabCancelEventArgs) Handles uiMainTab.ChangingSelectedTab
        If esistonoDatiPendenti() Then
            e.Cancel = True
            Return
        End If
        ' e.Page is the page about to be shown, not the one being left.
        Dim page As Integer = e.Page.Index
        If page = tabTrasporti.Index Then
            Cursor = Cursors.WaitCursor
            ' Coming to the transports tab always shows the history page with the barcode text
            ' selected, so the next scan replaces it.
            uiTrasporti.SelectedIndex = uiTRStorico.Index
            Me.txtBarcode.SelectAll()
            Cursor = Cursors.Default
        ElseIf page = tabClienti.Index Then
            Cursor = Cursors.WaitCursor
            Cursor = Cursors.Default
        ElseIf page = tabPacchi.Index Then
            Cursor = Cursors.WaitCursor
            Cursor = Cursors.Default
        ElseIf page = tabAnomalie.Index Then
            Cursor = Cursors.WaitCursor
            Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Guards the inner transport pages with the same pending-data check as the main tab.
    ''' </summary>
    Private Sub uiTrasporti_ChangingSelectedTab(ByVal sender As Object, ByVal e As Janus.Windows.UI.Tab.TabCancelEventArgs) Handles uiTrasporti.ChangingSelectedTab
        If esistonoDatiPendenti() Then
            e.Cancel = True
            Return
        End If

        Dim page As Integer = e.Page.Index
        If page = uiTRNuovo.Index Then
            Cursor = Cursors.WaitCursor
            Me.NumeroTextBox.Focus()
            Me.NumeroTextBox.SelectAll()
            Cursor = Cursors.Default
        ElseIf page = uiTRStorico.Index Then
            Cursor = Cursors.WaitCursor
            ' Back on the history page the grid cursor returns to its first row.
            Me.grdTrasporti.MoveFirst()
            Cursor = Cursors.Default
        End If

    End Sub

    ''' <summary>
    ''' Files are imported one after another, each in its own transaction, so a bad file does not
    ''' undo the files before it, and the loop goes on with the next one.
    ''' </summary>
    Private Sub btnImportFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnImportFile.Click
        Dim filesDaImportare As List(Of String)
        filesDaImportare = ScegliFiles()
        For Each fl In filesDaImportare
            caricaRigheFileTrasporti(fl)
        Next
    End Sub

    ''' <summary>
    ''' Returns the full paths chosen in a multi-select dialog, or an empty list when the dialog is
    ''' cancelled; dialog errors are rethrown with the original as inner exception.
    ''' </summary>
    Public Function ScegliFiles() As List(Of String)
        Dim risultato As New List(Of String)  'Salva i risultati della scelta nella lista
        Dim myDiag As New OpenFileDialog        'Variabile openfiledialog

        Try
            risultato.Clear()

            myDiag.Multiselect = True               'Abilita scelta multipla
            ' The two assignments build "Files Inventario|*.inv|All files (*.*)|*.*", which gives
            ' two filters; FilterIndex counts from 1, so *.inv is the one first shown.
            myDiag.Filter = "Files Inventario|*.inv" 'Definisce i tipi di files voluti 
            myDiag.Filter = myDiag.Filter & "|All files (*.*)|*.*" 'Aggiunge il tipo all files per sicurezza
            myDiag.FilterIndex = 1
            myDiag.RestoreDirectory = True          'Reimposta la directory di default 

            ' Any result other than OK leaves the list empty.
            If (myDiag.ShowDialog() = Windows.Forms.DialogResult.OK) Then 'Se è stato scelto OK
                Dim a As String() = myDiag.FileNames    'Legge l'elenco dei files scelti...
                If a IsNot Nothing Then
                    Dim i As String
                    For Each i In a                   'e importali nella lista
                        risultato.Add(i)
                    Next
                End If
            End If

        Catch ex As Exception
            Throw New Exception("Eccezione nella scelta dei files da importare", ex)
        End Try

        Return risultato
    End Function

    ''' <summary>
    ''' Same as ScegliFiles, but the first filter is *.* as well, so both filter entries show every
    ''' file.
    ''' </summary>
    Public Function ScegliFilesAllegati() As List(Of String)
        Dim risultato As New List(Of String)  'Salva i risultati della scelta nella lista
        Dim myDiag As New OpenFileDialog        'Variabile openfiledialog

        Try
            risultato.Clear()

            myDiag.Multiselect = True               'Abilita scelta multipla
            myDiag.Filter = "Files |*.*" 'Definisce i tipi di files voluti 
            myDiag.Filter = myDiag.Filter & "|All files (*.*)|*.*" 'Aggiunge il tipo all files per sicurezza
            myDiag.FilterIndex = 1
            myDiag.RestoreDirectory = True          'Reimposta la directory di default 

            If (myDiag.ShowDialog() = Windows.Forms.DialogResult.OK) Then 'Se è stato scelto OK
                Dim a As String() = myDiag.FileNames    'Legge l'elenco dei files scelti...
                If a IsNot Nothing Then
                    Dim i As String
                    For Each i In a                   'e importali nella lista
                        risultato.Add(i)
                    Next
                End If
            End If

        Catch ex As Exception
            Throw New Exception("Eccezione nella scelta dei files", ex)
        End Try

        Return risultato
    End Function

    ''' <summary>
    ''' Inserts every line of the file as one Trasporti row, moves the progress bar one step per
    ''' row, and refills Trasporti when done. It returns False on every path, and
    ''' btnImportFile_Click ignores the result.
    ''' </summary>
    Private Function caricaRigheFileTrasporti(fl As String) As Boolean
        Dim dbContext As DBTrasportiDataContext = New DBTrasportiDataContext

        ' Each file gets its own connection, closed in Finally whatever happens.
        Dim dbCn As SqlConnection = New SqlConnection(My.Settings.TransportConnectionString)
        Try
            Cursor = Cursors.WaitCursor
            PBImport.Visible = True
            PBImport.Value = 0
            PBImport.Step = 1

            ' The whole file is read into memory first, so the line count can set the progress
            ' bar's maximum: a 120-line file gives Maximum 120, and each inserted row adds one
            ' step.
            Dim allrows() As String = IO.File.ReadAllLines(fl)
            PBImport.Maximum = allrows.Length

            Dim cnt As Integer = 0

            ' The command and its 50 typed parameters are built once; each line only changes the
            ' parameter values before the same command runs again.
            Dim dbCommand As SqlCommand = New SqlCommand("INSERT INTO Trasporti ( [RifEst],[RifTrasp],[IDAna],[CodiceAnagrafica],[RagSocAnagrafica],[IDMittente],[Mittente],[RagSocMittente],[LocalitaMittente],[IndirizzoMittente],[ProvMittente],[CapMittente],[TelefonoMittente],[EmailMittente],[ZonaMittente],[NoteMittente],[IDDestinatario],[Destinatario],[RagSocDestinatario],[LocalitaDestinatario],[IndirizzoDestinatario],[ProvDestinatario],[CapDestinatario],[TelefonoDestinatario],[EmailDestinatario],[ZonaDestinatario],[NoteDestinatario],[IDSede],[Sede],[RagSocSede],[LocalitaSede],[IndirizzoSede],[ProvSede],[CapSede],[TelefonoSede],[EmailSede],[ZonaSede],[NoteSede],[Bolla],[DataBolla],[Stato],[DataPrevista],[OrarioPrevisto],[Contatto],[TelefonoContatto],[FaxContatto],[EmailContatto],[DataConsegna],[OperatoreConsegna],[Direttrice]) VALUES(@RifEst ,@RifTrasp ,@IDAna ,@CodiceAnagrafica ,@RagSocAnagrafica ,@IDMittente ,@Mittente ,@RagSocMittente ,@LocalitaMittente ,@IndirizzoMittente ,@ProvMittente ,@CapMittente ,@TelefonoMittente ,@EmailMittente ,@ZonaMittente ,@NoteMittente ,@IDDestinatario ,@Destinatario ,@RagSocDestinatario ,@LocalitaDestinatario ,@IndirizzoDestinatario ,@ProvDestinatario ,@CapDestinatario ,@TelefonoDestinatario ,@EmailDestinatario ,@ZonaDestinatario ,@NoteDestinatario ,@IDSede ,@Sede ,@RagSocSede ,@LocalitaSede ,@IndirizzoSede ,@ProvSede ,@CapSede ,@TelefonoSede ,@EmailSede ,@ZonaSede ,@NoteSede ,@Bolla ,@DataBolla ,@Stato ,@DataPrevista ,@OrarioPrevisto ,@Contatto ,@TelefonoContatto ,@FaxContatto ,@EmailContatto ,@DataConsegna ,@OperatoreConsegna ,@Direttrice )", dbCn)
            dbCommand.Parameters.Add("@RifEst", SqlDbType.NVarChar, 250)
            dbCommand.Parameters.Add("@RifTrasp", SqlDbType.NVarChar, 255)
            dbCommand.Parameters.Add("@IDAna", SqlDbType.BigInt)
            dbCommand.Parameters.Add("@CodiceAnagrafica", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@RagSocAnagrafica", SqlDbType.NVarChar, 100)
            dbCommand.Parameters.Add("@IDMittente", SqlDbType.BigInt)
            dbCommand.Parameters.Add("@Mittente", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@RagSocMittente", SqlDbType.NVarChar, 100)
            dbCommand.Parameters.Add("@LocalitaMittente", SqlDbType.NVarChar, 100)
            dbCommand.Parameters.Add("@IndirizzoMittente", SqlDbType.NVarChar, 100)
            dbCommand.Parameters.Add("@ProvMittente", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@CapMittente", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@TelefonoMittente", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@EmailMittente", SqlDbType.NVarChar, 150)
            dbCommand.Parameters.Add("@ZonaMittente", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@NoteMittente", SqlDbType.NText)
            dbCommand.Parameters.Add("@IDDestinatario", SqlDbType.BigInt)
            dbCommand.Parameters.Add("@Destinatario", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@RagSocDestinatario", SqlDbType.NVarChar, 100)
            dbCommand.Parameters.Add("@LocalitaDestinatario", SqlDbType.NVarChar, 100)
            dbCommand.Parameters.Add("@IndirizzoDestinatario", SqlDbType.NVarChar, 100)
            dbCommand.Parameters.Add("@ProvDestinatario", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@CapDestinatario", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@TelefonoDestinatario", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@EmailDestinatario", SqlDbType.NVarChar, 150)
            dbCommand.Parameters.Add("@ZonaDestinatario", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@NoteDestinatario", SqlDbType.NText)
            dbCommand.Parameters.Add("@IDSede", SqlDbType.BigInt)
            dbCommand.Parameters.Add("@Sede", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@RagSocSede", SqlDbType.NVarChar, 100)
            dbCommand.Parameters.Add("@LocalitaSede", SqlDbType.NVarChar, 100)
            dbCommand.Parameters.Add("@IndirizzoSede", SqlDbType.NVarChar, 100)
            dbCommand.Parameters.Add("@ProvSede", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@CapSede", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@TelefonoSede", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@EmailSede", SqlDbType.NVarChar, 150)
            dbCommand.Parameters.Add("@ZonaSede", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@NoteSede", SqlDbType.NText)
            dbCommand.Parameters.Add("@Bolla", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@DataBolla", SqlDbType.SmallDateTime)
            dbCommand.Parameters.Add("@Stato", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@DataPrevista", SqlDbType.SmallDateTime)
            dbCommand.Parameters.Add("@OrarioPrevisto", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@Contatto", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@TelefonoContatto", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@FaxContatto", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@EmailContatto", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@DataConsegna", SqlDbType.SmallDateTime)
            dbCommand.Parameters.Add("@OperatoreConsegna", SqlDbType.NVarChar, 50)
            dbCommand.Parameters.Add("@Direttrice", SqlDbType.NVarChar, 50)


            ' The connection must be open before BeginTransaction can start.
            dbCn.Open()
            ' The file's rows go in one transaction, committed after its last line: a line that
            ' fails leaves it uncommitted, and closing the connection rolls it back.
            dbCommand.Transaction = dbCn.BeginTransaction()

            ' Every line of the file becomes one row, the first included, with no header skipped.
            ' A line must split into at least 50 tab-separated fields (indexes 0 to 49); a shorter
            ' or empty line throws here and ends the import with no row of the file inserted.
            For Each line In allrows
                Dim vrs = line.Split(vbTab.ToCharArray)

                ' Values are passed as text and converted to the parameter types when the command
                ' runs. A field that does not convert to BigInt or SmallDateTime stops the import,
                ' as above.
                dbCommand.Parameters("@RifEst").Value = vrs(0)
                dbCommand.Parameters("@RifTrasp").Value = vrs(1)
                dbCommand.Parameters("@IDAna").Value = vrs(2)
                dbCommand.Parameters("@CodiceAnagrafica").Value = vrs(3)
                dbCommand.Parameters("@RagSocAnagrafica").Value = vrs(4)
                dbCommand.Parameters("@IDMittente").Value = vrs(5)
                dbCommand.Parameters("@Mittente").Value = vrs(6)
                dbCommand.Parameters("@RagSocMittente").Value = vrs(7)
                dbCommand.Parameters("@LocalitaMittente").Value = vrs(8)
                dbCommand.Parameters("@IndirizzoMittente").Value = vrs(9)
                dbCommand.Parameters("@ProvMittente").Value = vrs(10)
                dbCommand.Parameters("@CapMittente").Value = vrs(11)
                dbCommand.Parameters("@TelefonoMittente").Value = vrs(12)
                dbCommand.Parameters("@EmailMittente").Value = vrs(13)
                dbCommand.Parameters("@ZonaMittente").Value = vrs(14)
                dbCommand.Parameters("@NoteMittente").Value = vrs(15)
                dbCommand.Parameters("@IDDestinatario").Value = vrs(16)
                dbCommand.Parameters("@Destinatario").Value = vrs(17)
                dbCommand.Parameters("@RagSocDestinatario").Value = vrs(18)
                dbCommand.Parameters("@LocalitaDestinatario").Value = vrs(19)
                dbCommand.Parameters("@IndirizzoDestinatario").Value = vrs(20)
                dbCommand.Parameters("@ProvDestinatario").Value = vrs(21)
                dbCommand.Parameters("@CapDestinatario").Value = vrs(22)
                dbCommand.Parameters("@TelefonoDestinatario").Value = vrs(23)
                dbCommand.Parameters("@EmailDestinatario").Value = vrs(24)
                dbCommand.Parameters("@ZonaDestinatario").Value = vrs(25)
                dbCommand.Parameters("@NoteDestinatario").Value = vrs(26)
                dbCommand.Parameters("@IDSede").Value = vrs(27)
                dbCommand.Parameters("@Sede").Value = vrs(28)
                dbCommand.Parameters("@RagSocSede").Value = vrs(29)
                dbCommand.Parameters("@LocalitaSede").Value = vrs(30)
                dbCommand.Parameters("@IndirizzoSede").Value = vrs(31)
                dbCommand.Parameters("@ProvSede").Value = vrs(32)
                dbCommand.Parameters("@CapSede").Value = vrs(33)
                dbCommand.Parameters("@TelefonoSede").Value = vrs(34)
                dbCommand.Parameters("@EmailSede").Value = vrs(35)
                dbCommand.Parameters("@ZonaSede").Value = vrs(36)
                dbCommand.Parameters("@NoteSede").Value = vrs(37)
                dbCommand.Parameters("@Bolla").Value = vrs(38)
                dbCommand.Parameters("@DataBolla").Value = vrs(39)
                ' Every imported transport starts as NUOVA; the file's field at index 40 is read
                ' but never used.
                dbCommand.Parameters("@Stato").Value = "NUOVA"
                dbCommand.Parameters("@DataPrevista").Value = vrs(41)
                dbCommand.Parameters("@OrarioPrevisto").Value = vrs(42)
                dbCommand.Parameters("@Contatto").Value = vrs(43)
                dbCommand.Parameters("@TelefonoContatto").Value = vrs(44)
                dbCommand.Parameters("@FaxContatto").Value = vrs(45)
                dbCommand.Parameters("@EmailContatto").Value = vrs(46)
                dbCommand.Parameters("@DataConsegna").Value = vrs(47)
                dbCommand.Parameters("@OperatoreConsegna").Value = vrs(48)
                dbCommand.Parameters("@Direttrice").Value = vrs(49)

                ' The row is sent inside the open transaction, so it is visible to the database
                ' only after Commit.
                dbCommand.ExecuteNonQuery()
                PBImport.PerformStep()
            Next
            ' Commit runs only after the last line, so a file inserts either all of its rows or
            ' none.
            dbCommand.Transaction.Commit()
            ' Refilling Trasporti shows the new rows in the grid; pending edits in Trasporti are
            ' replaced by what the database holds.
            Me.TrasportiTableAdapter.Fill(Me.TransportDataSet.Trasporti)
            frmMsgBox.MostraMessaggio("Importazione terminata con successo!", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            Return False
        Catch ex As Exception
            Cursor = Cursors.Default
            frmMsgBox.MostraMessaggio("File non corretto. " & ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            ' Any failure, from reading the file to the commit, is reported as a wrong file
            ' together with the exception text.
            Return False
        Finally
            ' Closing also ends a transaction that was never committed, and the progress bar is
            ' hidden again for the next file.
            dbCn.Close()
            PBImport.Visible = False
            Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' On Enter, finds the transport whose RifTrasp matches the barcode text and moves it one step
    ''' forward in its state after a Yes.
    ''' </summary>
    Private Sub txtBarcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBarcode.KeyDown
        If e.KeyCode = Keys.Enter Then
            Dim trovato As Boolean = False
            Dim sBarCode As String = txtBarcode.Text
            ' Only rows the grid currently shows are searched, so a filter in the grid can hide
            ' the transport; the first match ends the search.
            For Each r In grdTrasporti.GetRows
                ' The match ignores case: a scan of "ab12" finds RifTrasp "AB12".
                If r.Cells("RifTrasp").Text.ToUpper = sBarCode.ToUpper Then
                    trovato = True
                    ' Contatore identifies the row for CambiaStato, which writes straight to the
                    ' database rather than through the data set.
                    Dim sStato As String = r.Cells("Stato").Value
                    Dim sContatore As String = r.Cells("Contatore").Value

                    ' NUOVA and SOSPESA go to CONFERMATA, CONFERMATA goes to CONSEGNATA,
                    ' CONSEGNATA only shows a message, and any other state does nothing.
                    If sStato = "NUOVA" Then
                        If MsgBox("Vuoi confermare il trasporto ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            TrasportiTableAdapter.CambiaStato("CONFERMATA", sContatore)
                        End If
                    ElseIf sStato = "CONFERMATA" Then
                        If MsgBox("Vuoi consegnare il trasporto ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            TrasportiTableAdapter.CambiaStato("CONSEGNATA", sContatore)
                        End If
                    ElseIf sStato = "SOSPESA" Then
                        If MsgBox("Vuoi confermare il trasporto ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            TrasportiTableAdapter.CambiaStato("CONFERMATA", sContatore)
                        End If
                    ElseIf sStato = "CONSEGNATA" Then
                        MsgBox("La bolla risulta gia consegnata.")
                    End If
                    Exit For
                End If
            Next
            ' A found row is reloaded even when the answer was No, so the grid shows what the
            ' database holds.
            If trovato = False Then
                frmMsgBox.MostraMessaggio("Bolla non trovata!", frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
            Else
                ' AcceptChanges drops any pending edit in Trasporti before Fill brings back the
                ' states written by CambiaStato.
                TransportDataSet.Trasporti.AcceptChanges()
                TrasportiTableAdapter.Fill(TransportDataSet.Trasporti)
            End If


            ' The barcode text is selected and focused again so the next scan overwrites it.
            txtBarcode.SelectAll()
            txtBarcode.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Moves the checked transports that are NUOVA or SOSPESA to CONFERMATA. It works like
    ''' CambiaStatoSelezionati, but compares the cell Value rather than its Text.
    ''' </summary>
    Private Sub btnConferma_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConferma.Click
        Dim sAggiorna As New List(Of String)

        If MsgBox("Sei sicuro di confermare i trasporti selezionati ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Cursor = Cursors.WaitCursor
            Try
                ' Contatore values are gathered first, so the checks can be cleared before any
                ' update is sent.
                For Each r In grdTrasporti.GetCheckedRows
                    If r.Cells("Stato").Value = "NUOVA" Or r.Cells("Stato").Value = "SOSPESA" Then
                        sAggiorna.Add(r.Cells("Contatore").Value)
                    End If
                Next

                ' Checks are cleared whatever the outcome of the updates that follow.
                grdTrasporti.UnCheckAllRecords()

                For Each contatore In sAggiorna
                    TrasportiTableAdapter.CambiaStato("CONFERMATA", contatore)
                Next

                ' A failure in a CambiaStato call stops the loop; rows already changed stay
                ' changed, and without this refill the grid would not show them.
                TransportDataSet.Trasporti.AcceptChanges()
                TrasportiTableAdapter.Fill(TransportDataSet.Trasporti)
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Only checked transports that are CONFIRMATA-stage, that is in state CONFERMATA, become
    ''' CONSEGNATA.
    ''' </summary>
    Private Sub btnConsegna_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnConsegna.Click
        CambiaStatoSelezionati("Sei sicuro di consegnare i trasporti selezionati ?", "CONSEGNATA", "CONFERMATA")
    End Sub

    ''' <summary>
    ''' Checked transports in state NUOVA or CONFERMATA become SOSPESA; those already SOSPESA or
    ''' CONSEGNATA are skipped.
    ''' </summary>
    Private Sub btnSospendi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSospendi.Click
        CambiaStatoSelezionati("Sei sicuro di sospendere i trasporti selezionati ?", "SOSPESA", "NUOVA", "CONFERMATA")
    End Sub

    ''' <summary>
    ''' After the question, the checked transports whose state is one of statiDiPartenza move to
    ''' nuovoStato; the others are left as they are. The checks are cleared and the table reloaded.
    ''' </summary>
    Private Sub CambiaStatoSelezionati(ByVal domanda As String, ByVal nuovoStato As String, ByVal ParamArray statiDiPartenza() As String)
        ' Anything but Yes leaves the checks and states untouched.
        If MsgBox(domanda, MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Cursor = Cursors.WaitCursor
            Try
                Dim sAggiorna As New List(Of String)
                For Each r In grdTrasporti.GetCheckedRows
                    ' The state must equal one of statiDiPartenza exactly, case included: with
                    ' "NUOVA" and "CONFERMATA", a row showing "CONFERMATA" gives index 1 and is
                    ' kept, while "CONSEGNATA" gives -1 and is skipped.
                    If Array.IndexOf(statiDiPartenza, r.Cells("Stato").Text) >= 0 Then
                        sAggiorna.Add(r.Cells("Contatore").Value)
                    End If
                Next
                grdTrasporti.UnCheckAllRecords()
                For Each contatore In sAggiorna
                    TrasportiTableAdapter.CambiaStato(nuovoStato, contatore)
                Next
                TransportDataSet.Trasporti.AcceptChanges()
                TrasportiTableAdapter.Fill(TransportDataSet.Trasporti)
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                Cursor = Cursors.Default
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Attaches files to the current transport; with no current row it does nothing.
    ''' </summary>
    Private Sub btnAllega_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllega.Click
        Dim r As DataRowView = TrasportiBindingSource.Current
        If r Is Nothing Then Return
        Try
            ' Each chosen file becomes a row of Allegati under the current transport (RifTrasp is its
            ' Contatore); cancelling the dialog gives no file, and nothing is added.
            For Each fl In ScegliFilesAllegati()
                ' The typed row is made as a child of the current transport row, which links it to
                ' that transport.
                TransportDataSet.Allegati.AddAllegatiRow(CType(r.Row, TransportDataSet.TrasportiRow), fl)
            Next
            ' Update sends every pending row of Allegati, not only the ones added here.
            AllegatiTableAdapter.Update(TransportDataSet.Allegati)
        Catch ex As Exception
            ' Attachments that the database refuses are undone here, so they don't stay pending.
            TransportDataSet.Allegati.RejectChanges()
            frmMsgBox.MostraMessaggio(ex.Message, frmMsgBox.tipoFinestra.Ok, frmMsgBox.defaultposition.Si)
        End Try
    End Sub

End Class
End Namespace
