' Collects the wizard's current configuration into one typed report row and opens it in a modal
' report window, along with the images of the switch-setting picture boxes. The shared field tipo
' ties the handlers together: the offline buttons set it, and the report reads it to choose the
' title and to decide whether the third switch group's images are included. Each offline button
' assigns tipo before calling setInputCombo and then setOffline(True). The help menu item calls
' showHelp, and Dispose releases the designer's components before the base form disposes.
Partial Public Class Procedura_guidata

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelNTCB As System.Windows.Forms.Label
    Friend WithEvents LabelNTCR25 As System.Windows.Forms.Label
    Friend WithEvents LabelNTCR25unit As System.Windows.Forms.Label
    Friend WithEvents picSW3_2 As System.Windows.Forms.PictureBox
    Friend WithEvents picSW3_1 As System.Windows.Forms.PictureBox

    ''' <summary>
    ''' Builds one DataTable1Row from a new dsReport's first table. Fields prefixed "ds" take the
    ''' caption of the matching label, and the unprefixed field takes the control's value, usually
    ''' followed by its unit text.
    ''' </summary>
    Private Sub btnReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReport.Click

        Dim ds As New dsReport
        Dim reportRow As dsReport.DataTable1Row = DirectCast(ds.Tables(0).NewRow, dsReport.DataTable1Row)

        ' Only these six module types set a title, and Z109REGBP is printed with a hyphen as
        ' "Z109REG-BP". With any other tipo, titolo is not assigned here, and the next lines copy
        ' whatever the new row holds.
        If tipo = tipoZ109.Z109REG2 Then
            reportRow.titolo = "Z109REG2"
        ElseIf tipo = tipoZ109.Z109PT2 Then
            reportRow.titolo = "Z109PT2"
        ElseIf tipo = tipoZ109.Z109TC2 Then
            reportRow.titolo = "Z109TC2"
        ElseIf tipo = tipoZ109.Z109UI2 Then
            reportRow.titolo = "Z109UI2"
        ElseIf tipo = tipoZ109.Z109REG1 Then
            reportRow.titolo = "Z109REG1"
        ElseIf tipo = tipoZ109.Z109REGBP Then
            reportRow.titolo = "Z109REG-BP"
        End If

        ' The "/" and ":" in a custom .NET format string are replaced by the current culture's
        ' date and time separators, so the printed separators can vary by machine. HH gives a
        ' 24-hour clock.
        reportRow.data = Now.ToString("dd/MM/yyyy HH:mm:ss")
        reportRow.dstipoModulo = reportRow.titolo
        reportRow.tipoModulo = reportRow.titolo
        reportRow.versione = Label_version.Text

        reportRow.sezInput = Label67.Text
        reportRow.dsingresso = Label198.Text
        reportRow.ingresso = cmbInput.SelectedItem
        reportRow.dsinizioScalaIN = Label9.Text
        ' Joins the numeric value and its unit with a single space; for example, a value of 4 with
        ' unit text "mA" gives "4 mA". The decimal is formatted using the current culture.
        reportRow.inizioScalaIN = String.Format("{0} {1}", nudInizioScalaIngresso1.Value, txtInputInizioUnit.Text)
        reportRow.dsfineScalaIN = Label12.Text
        reportRow.fineScalaIN = String.Format("{0} {1}", nudFineScalaIngresso1.Value, txtInputFineUnit.Text)
        reportRow.dsrej = Label230.Text
        reportRow.rej = cmbRej.SelectedItem
        reportRow.dsrisoluz = Label59.Text
        reportRow.risoluz = cmbRes.SelectedItem
        ' Optional parameters are reported only while their label is visible. A hidden control
        ' yields empty description and value strings, so the report shows a blank entry instead of
        ' a value that does not apply.
        If lblFili.Visible = True Then
            reportRow.dstipoMis = lblFili.Text
            reportRow.tipoMis = cmbFili.SelectedItem
        Else
            reportRow.dstipoMis = ""
            reportRow.tipoMis = ""
        End If
        If LabelNTCR25.Visible = True Then
            reportRow.dsntcr25 = LabelNTCR25.Text
            reportRow.ntcr25 = String.Format("{0} {1}", numNTCR25.Value, LabelNTCR25unit.Text)
        Else
            reportRow.dsntcr25 = ""
            reportRow.ntcr25 = ""
        End If
        If LabelNTCB.Visible = True Then
            reportRow.dsntcb = LabelNTCB.Text
            ' The NTC B value is written without a unit, unlike the NTC R25 value above.
            reportRow.ntcb = String.Format("{0}", numNTCB.Value)
        Else
            reportRow.dsntcb = ""
            reportRow.ntcb = ""
        End If

        reportRow.sezOUT = Label7.Text
        reportRow.tipoUscita = cmbOutTipo.SelectedItem
        ' The description joins three texts with spaces: a label caption, the text of the output
        ' start textbox, and a second label.
        reportRow.dsinizioScalaOut = String.Format("{0} {1} {2}", Label167.Text, tbOutInizioScala.Text, Label164.Text)
        reportRow.inizioScalaOUT = String.Format("{0} {1}", nudOutInizioScala.Value, lblOutInizioScala.Text)
        reportRow.dsfineScalaOUT = String.Format("{0} {1} {2}", Label165.Text, tbOutFineScala.Text, Label163.Text)
        reportRow.fineScalaOUT = String.Format("{0} {1}", nudOutFineScala.Value, lblOutFineScala.Text)
        reportRow.dsinf = Label234.Text
        reportRow.inf = String.Format("{0} {1}", numOutInf.Value, lblOutInf.Text)
        reportRow.dssup = Label155.Text
        reportRow.sup = String.Format("{0} {1}", numOutSup.Value, lblOutSup.Text)
        reportRow.dsfault = Label235.Text
        reportRow.fault = String.Format("{0} {1}", numOutFault.Value, lblOutFault.Text)
        reportRow.dsfiltro = Label188.Text
        reportRow.filtro = cmbOutFiltro.SelectedItem
        If lblOutlin.Visible = True Then
            reportRow.dsestrazRadix = lblOutlin.Text
            reportRow.estrazRadix = cmbOutLin.SelectedItem
        Else
            reportRow.dsestrazRadix = ""
            reportRow.estrazRadix = ""
        End If

        reportRow.sezAlarm = Label64.Text
        reportRow.dsvalAlarm = Label77.Text
        reportRow.valAlarm = String.Format("{0} {1}", numAllarme.Value, tbAllarme.Text)
        reportRow.dsrientroAlarm = Label195.Text
        reportRow.rientroAlarm = String.Format("{0} {1}", numAllarmeIsteresi.Value, tbAllarmeIsteresi.Text)
        reportRow.dstscatto = Label73.Text
        reportRow.tscatto = String.Format("{0} {1}", numAllarmeTempoScatto.Value, Label74.Text)
        reportRow.dstrientro = Label232.Text
        reportRow.trientro = String.Format("{0} {1}", numAllarmeTempoRientro.Value, Label231.Text)
        reportRow.dstipoAlarm = Label70.Text
        reportRow.tipoAlarm1 = cmbAllarmeTipo.SelectedItem
        reportRow.tipoAlarm2 = cmbAllarmeTipo2.SelectedItem
        reportRow.dsazioneFault = Label72.Text
        reportRow.azioneFault = cmbAllarmeFault.SelectedItem

        ' Declares 14 slots, indexes 0 to 13. Slots 0 to 3 hold the first switch group, 4 to 11
        ' the second, and 12 to 13 the third.
        Dim imgs(13) As Object
        With picSW1_1
            imgs(0) = .BackgroundImage
        End With
        With picSW1_2
            imgs(1) = .BackgroundImage
        End With
        With picSW1_3
            imgs(2) = .BackgroundImage
        End With
        With picSW1_4
            imgs(3) = .BackgroundImage
        End With
        With picSW2_1
            imgs(4) = .BackgroundImage
        End With
        With picSW2_2
            imgs(5) = .BackgroundImage
        End With
        With picSW2_3
            imgs(6) = .BackgroundImage
        End With
        With picSW2_4
            imgs(7) = .BackgroundImage
        End With
        With picSW2_5
            imgs(8) = .BackgroundImage
        End With
        With picSW2_6
            imgs(9) = .BackgroundImage
        End With
        With picSW2_7
            imgs(10) = .BackgroundImage
        End With
        With picSW2_8
            imgs(11) = .BackgroundImage
        End With
        ' For Z109REGBP, slots 12 and 13 are never filled and stay Nothing when passed to
        ' frmReport.
        If tipo <> tipoZ109.Z109REGBP Then
            With picSW3_1
                imgs(12) = .BackgroundImage
            End With
            With picSW3_2
                imgs(13) = .BackgroundImage
            End With
        End If

        ' ShowDialog blocks until the report window closes. Dispose is then called explicitly
        ' because a form shown modally is not disposed when it closes.
        Dim f As New frmReport(reportRow, imgs, "", tipo)
        f.ShowDialog()
        f.Dispose()

    End Sub

    Private Sub btnOfflineZ109REG1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOfflineZ109REG1.Click
        ' tipo is assigned first, so setInputCombo and setOffline run with the newly selected
        ' module type already in place.
        tipo = tipoZ109.Z109REG1
        setInputCombo()
        setOffline(True)
    End Sub

    Private Sub btnOfflineZ109REGBP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOfflineZ109REGBP.Click
        ' Same sequence as the Z109REG1 button. Selecting Z109REGBP here also means a later report
        ' leaves out the third switch group.
        tipo = tipoZ109.Z109REGBP
        setInputCombo()
        setOffline(True)
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        showHelp()
    End Sub

    Private Sub numAllarme_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numAllarme.ValueChanged

    End Sub

    Private Sub nudInizioScalaIngresso1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudInizioScalaIngresso1.ValueChanged

    End Sub

    ''' <summary>
    ''' Components are released only when disposing is True, that is, on an explicit Dispose rather
    ''' than finalization. The base class is then called in both cases.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
