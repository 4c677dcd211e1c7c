''' <summary>
''' Stores an image location and a second file path for whichever two-letter key Label1 currently
''' shows, then updates the matching control on Form1's default instance. TextBox1 holds the image
''' location and is previewed live in PictureBox1. TextBox2 holds the other path. Button1 and
''' Button2 fill those boxes from the one shared OpenFileDialog1, and each first selects its own
''' filter entry. Button3 commits: it matches Label1.Text against 54 keys, writes both text boxes
''' into the My.Settings entries with that prefix, refreshes Form1 and closes; nothing in this class
''' assigns Label1, so it must already hold a key when Button3 is clicked.
''' </summary>
Public Class settings

    ''' <summary>
    ''' Runs on every edit, including when Button1 writes a chosen file name into TextBox1, so the
    ''' preview follows the text box without a separate refresh step.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' ImageLocation takes a path or URL, and the PictureBox loads the image from it, so
        ' whatever is typed, complete or not, is what the preview tries to show.
        PictureBox1.ImageLocation = TextBox1.Text
    End Sub

    ''' <summary>
    ''' The If blocks are independent rather than an ElseIf chain, so Me.Close() after a match does
    ''' not end the method. The remaining comparisons still run, but none can match because
    ''' Label1.Text holds a single value. If the text matches none of the 54 keys, nothing is stored
    ''' and the form stays open with the user's entries intact.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Worked case: with Label1.Text = "AA", TextBox1 holding an image path and TextBox2
        ' another path, AAicon and AApath take those two strings, Form1.AA gets its ImageLocation
        ' from AAicon, and the form closes. Every later block repeats this shape for another
        ' prefix.
        If Label1.Text = "AA" Then
            My.Settings.AAicon = TextBox1.Text
            My.Settings.AApath = TextBox2.Text
            ' Reads the value back from My.Settings instead of TextBox1, so this line must follow
            ' the assignment above it; moved earlier, it would show the previously stored image.
            Form1.AA.ImageLocation = (My.Settings.AAicon)
            Me.Close()
        End If
        If Label1.Text = "AB" Then
            My.Settings.ABicon = TextBox1.Text
            My.Settings.ABpath = TextBox2.Text
            Form1.AB.ImageLocation = (My.Settings.ABicon)
            Me.Close()
        End If
        If Label1.Text = "AC" Then
            My.Settings.ACicon = TextBox1.Text
            My.Settings.ACpath = TextBox2.Text
            Form1.AC.ImageLocation = (My.Settings.ACicon)
            Me.Close()
        End If
        If Label1.Text = "AD" Then
            My.Settings.ADicon = TextBox1.Text
            My.Settings.ADpath = TextBox2.Text
            Form1.AD.ImageLocation = (My.Settings.ADicon)
            Me.Close()
        End If
        If Label1.Text = "AE" Then
            My.Settings.AEicon = TextBox1.Text
            My.Settings.AEpath = TextBox2.Text
            Form1.AE.ImageLocation = (My.Settings.AEicon)
            Me.Close()
        End If
        If Label1.Text = "AF" Then
            My.Settings.AFicon = TextBox1.Text
            My.Settings.AFpath = TextBox2.Text
            Form1.AF.ImageLocation = (My.Settings.AFicon)
            Me.Close()
        End If
        If Label1.Text = "AG" Then
            My.Settings.AGicon = TextBox1.Text
            My.Settings.AGpath = TextBox2.Text
            Form1.AG.ImageLocation = (My.Settings.AGicon)
            Me.Close()
        End If
        If Label1.Text = "AH" Then
            My.Settings.AHicon = TextBox1.Text
            My.Settings.AHpath = TextBox2.Text
            Form1.AH.ImageLocation = (My.Settings.AHicon)
            Me.Close()
        End If
        If Label1.Text = "AI" Then
            My.Settings.AIicon = TextBox1.Text
            My.Settings.AIpath = TextBox2.Text
            Form1.AI.ImageLocation = (My.Settings.AIicon)
            Me.Close()
        End If
        ' Keys run in rows: first letter A through F, second letter A through I. That gives nine
        ' blocks per row and 54 in all. A new key needs its own icon and path settings and a
        ' control on Form1, all spelled with the same two-letter prefix.
        If Label1.Text = "BA" Then
            My.Settings.BAicon = TextBox1.Text
            My.Settings.BApath = TextBox2.Text
            Form1.BA.ImageLocation = (My.Settings.BAicon)
            Me.Close()
        End If
        If Label1.Text = "BB" Then
            My.Settings.BBicon = TextBox1.Text
            My.Settings.BBpath = TextBox2.Text
            Form1.BB.ImageLocation = (My.Settings.BBicon)
            Me.Close()
        End If
        If Label1.Text = "BC" Then
            My.Settings.BCicon = TextBox1.Text
            My.Settings.BCpath = TextBox2.Text
            Form1.BC.ImageLocation = (My.Settings.BCicon)
            Me.Close()
        End If
        If Label1.Text = "BD" Then
            My.Settings.BDicon = TextBox1.Text
            My.Settings.BDpath = TextBox2.Text
            Form1.BD.ImageLocation = (My.Settings.BDicon)
            Me.Close()
        End If
        If Label1.Text = "BE" Then
            My.Settings.BEicon = TextBox1.Text
            My.Settings.BEpath = TextBox2.Text
            Form1.BE.ImageLocation = (My.Settings.BEicon)
            Me.Close()
        End If
        If Label1.Text = "BF" Then
            My.Settings.BFicon = TextBox1.Text
            My.Settings.BFpath = TextBox2.Text
            Form1.BF.ImageLocation = (My.Settings.BFicon)
            Me.Close()
        End If
        If Label1.Text = "BG" Then
            My.Settings.BGicon = TextBox1.Text
            My.Settings.BGpath = TextBox2.Text
            Form1.BG.ImageLocation = (My.Settings.BGicon)
            Me.Close()
        End If
        If Label1.Text = "BH" Then
            My.Settings.BHicon = TextBox1.Text
            My.Settings.BHpath = TextBox2.Text
            Form1.BH.ImageLocation = (My.Settings.BHicon)
            Me.Close()
        End If
        If Label1.Text = "BI" Then
            My.Settings.BIicon = TextBox1.Text
            My.Settings.BIpath = TextBox2.Text
            Form1.BI.ImageLocation = (My.Settings.BIicon)
            Me.Close()
        End If
        If Label1.Text = "CA" Then
            My.Settings.CAicon = TextBox1.Text
            My.Settings.CApath = TextBox2.Text
            Form1.CA.ImageLocation = (My.Settings.CAicon)
            Me.Close()
        End If
        If Label1.Text = "CB" Then
            My.Settings.CBicon = TextBox1.Text
            My.Settings.CBpath = TextBox2.Text
            Form1.CB.ImageLocation = (My.Settings.CBicon)
            Me.Close()
        End If
        If Label1.Text = "CC" Then
            My.Settings.CCicon = TextBox1.Text
            My.Settings.CCpath = TextBox2.Text
            Form1.CC.ImageLocation = (My.Settings.CCicon)
            Me.Close()
        End If
        If Label1.Text = "CD" Then
            My.Settings.CDicon = TextBox1.Text
            My.Settings.CDpath = TextBox2.Text
            Form1.CD.ImageLocation = (My.Settings.CDicon)
            Me.Close()
        End If
        If Label1.Text = "CE" Then
            My.Settings.CEicon = TextBox1.Text
            My.Settings.CEpath = TextBox2.Text
            Form1.CE.ImageLocation = (My.Settings.CEicon)
            Me.Close()
        End If
        If Label1.Text = "CF" Then
            My.Settings.CFicon = TextBox1.Text
            My.Settings.CFpath = TextBox2.Text
            Form1.CF.ImageLocation = (My.Settings.CFicon)
            Me.Close()
        End If
        If Label1.Text = "CG" Then
            My.Settings.CGicon = TextBox1.Text
            My.Settings.CGpath = TextBox2.Text
            Form1.CG.ImageLocation = (My.Settings.CGicon)
            Me.Close()
        End If
        If Label1.Text = "CH" Then
            My.Settings.CHicon = TextBox1.Text
            My.Settings.CHpath = TextBox2.Text
            Form1.CH.ImageLocation = (My.Settings.CHicon)
            Me.Close()
        End If
        If Label1.Text = "CI" Then
            My.Settings.CIicon = TextBox1.Text
            My.Settings.CIpath = TextBox2.Text
            Form1.CI.ImageLocation = (My.Settings.CIicon)
            Me.Close()
        End If
        ' Each block names its prefix three times, in the two settings and in the Form1 control.
        ' All three must agree, or a click would store one key's values and refresh another key's
        ' control.
        If Label1.Text = "DA" Then
            My.Settings.DAicon = TextBox1.Text
            My.Settings.DApath = TextBox2.Text
            Form1.DA.ImageLocation = (My.Settings.DAicon)
            Me.Close()
        End If
        If Label1.Text = "DB" Then
            My.Settings.DBicon = TextBox1.Text
            My.Settings.DBpath = TextBox2.Text
            Form1.DB.ImageLocation = (My.Settings.DBicon)
            Me.Close()
        End If
        If Label1.Text = "DC" Then
            My.Settings.DCicon = TextBox1.Text
            My.Settings.DCpath = TextBox2.Text
            Form1.DC.ImageLocation = (My.Settings.DCicon)
            Me.Close()
        End If
        If Label1.Text = "DD" Then
            My.Settings.DDicon = TextBox1.Text
            My.Settings.DDpath = TextBox2.Text
            Form1.DD.ImageLocation = (My.Settings.DDicon)
            Me.Close()
        End If
        If Label1.Text = "DE" Then
            My.Settings.DEicon = TextBox1.Text
            My.Settings.DEpath = TextBox2.Text
            Form1.DE.ImageLocation = (My.Settings.DEicon)
            Me.Close()
        End If
        If Label1.Text = "DF" Then
            My.Settings.DFicon = TextBox1.Text
            My.Settings.DFpath = TextBox2.Text
            Form1.DF.ImageLocation = (My.Settings.DFicon)
            Me.Close()
        End If
        If Label1.Text = "DG" Then
            My.Settings.DGicon = TextBox1.Text
            My.Settings.DGpath = TextBox2.Text
            Form1.DG.ImageLocation = (My.Settings.DGicon)
            Me.Close()
        End If
        If Label1.Text = "DH" Then
            My.Settings.DHicon = TextBox1.Text
            My.Settings.DHpath = TextBox2.Text
            Form1.DH.ImageLocation = (My.Settings.DHicon)
            Me.Close()
        End If
        If Label1.Text = "DI" Then
            My.Settings.DIicon = TextBox1.Text
            My.Settings.DIpath = TextBox2.Text
            Form1.DI.ImageLocation = (My.Settings.DIicon)
            Me.Close()
        End If
        If Label1.Text = "EA" Then
            My.Settings.EAicon = TextBox1.Text
            My.Settings.EApath = TextBox2.Text
            Form1.EA.ImageLocation = (My.Settings.EAicon)
            Me.Close()
        End If
        If Label1.Text = "EB" Then
            My.Settings.EBicon = TextBox1.Text
            My.Settings.EBpath = TextBox2.Text
            Form1.EB.ImageLocation = (My.Settings.EBicon)
            Me.Close()
        End If
        If Label1.Text = "EC" Then
            My.Settings.ECicon = TextBox1.Text
            My.Settings.ECpath = TextBox2.Text
            Form1.EC.ImageLocation = (My.Settings.ECicon)
            Me.Close()
        End If
        If Label1.Text = "ED" Then
            My.Settings.EDicon = TextBox1.Text
            My.Settings.EDpath = TextBox2.Text
            Form1.ED.ImageLocation = (My.Settings.EDicon)
            Me.Close()
        End If
        If Label1.Text = "EE" Then
            My.Settings.EEicon = TextBox1.Text
            My.Settings.EEpath = TextBox2.Text
            Form1.EE.ImageLocation = (My.Settings.EEicon)
            Me.Close()
        End If
        If Label1.Text = "EF" Then
            My.Settings.EFicon = TextBox1.Text
            My.Settings.EFpath = TextBox2.Text
            Form1.EF.ImageLocation = (My.Settings.EFicon)
            Me.Close()
        End If
        If Label1.Text = "EG" Then
            My.Settings.EGicon = TextBox1.Text
            My.Settings.EGpath = TextBox2.Text
            Form1.EG.ImageLocation = (My.Settings.EGicon)
            Me.Close()
        End If
        If Label1.Text = "EH" Then
            My.Settings.EHicon = TextBox1.Text
            My.Settings.EHpath = TextBox2.Text
            Form1.EH.ImageLocation = (My.Settings.EHicon)
            Me.Close()
        End If
        If Label1.Text = "EI" Then
            My.Settings.EIicon = TextBox1.Text
            My.Settings.EIpath = TextBox2.Text
            Form1.EI.ImageLocation = (My.Settings.EIicon)
            Me.Close()
        End If
        If Label1.Text = "FA" Then
            My.Settings.FAicon = TextBox1.Text
            My.Settings.FApath = TextBox2.Text
            Form1.FA.ImageLocation = (My.Settings.FAicon)
            Me.Close()
        End If
        If Label1.Text = "FB" Then
            My.Settings.FBicon = TextBox1.Text
            My.Settings.FBpath = TextBox2.Text
            Form1.FB.ImageLocation = (My.Settings.FBicon)
            Me.Close()
        End If
        If Label1.Text = "FC" Then
            My.Settings.FCicon = TextBox1.Text
            My.Settings.FCpath = TextBox2.Text
            Form1.FC.ImageLocation = (My.Settings.FCicon)
            Me.Close()
        End If
        If Label1.Text = "FD" Then
            My.Settings.FDicon = TextBox1.Text
            My.Settings.FDpath = TextBox2.Text
            Form1.FD.ImageLocation = (My.Settings.FDicon)
            Me.Close()
        End If
        If Label1.Text = "FE" Then
            My.Settings.FEicon = TextBox1.Text
            My.Settings.FEpath = TextBox2.Text
            Form1.FE.ImageLocation = (My.Settings.FEicon)
            Me.Close()
        End If
        If Label1.Text = "FF" Then
            My.Settings.FFicon = TextBox1.Text
            My.Settings.FFpath = TextBox2.Text
            Form1.FF.ImageLocation = (My.Settings.FFicon)
            Me.Close()
        End If
        If Label1.Text = "FG" Then
            My.Settings.FGicon = TextBox1.Text
            My.Settings.FGpath = TextBox2.Text
            Form1.FG.ImageLocation = (My.Settings.FGicon)
            Me.Close()
        End If
        If Label1.Text = "FH" Then
            My.Settings.FHicon = TextBox1.Text
            My.Settings.FHpath = TextBox2.Text
            Form1.FH.ImageLocation = (My.Settings.FHicon)
            Me.Close()
        End If
        If Label1.Text = "FI" Then
            My.Settings.FIicon = TextBox1.Text
            My.Settings.FIpath = TextBox2.Text
            Form1.FI.ImageLocation = (My.Settings.FIicon)
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Chooses the image for TextBox1. Setting TextBox1.Text raises TextChanged, which refreshes
    ''' the PictureBox1 preview at once.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' FilterIndex is one-based, so 1 selects the first entry of the dialog's Filter list. It
        ' is set on each click because the dialog is shared with Button2 and keeps whichever index
        ' was last set or picked by the user.
        OpenFileDialog1.FilterIndex = 1
        ' If the dialog is cancelled or closed, ShowDialog returns something other than OK and
        ' TextBox1 keeps its previous text.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            TextBox1.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Index 3 selects the third Filter entry, so this button opens the dialog on a different
        ' filter from Button1's, whichever button was used last.
        OpenFileDialog1.FilterIndex = 3
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            ' TextBox2 has no change handler in this class, so the chosen path only takes effect
            ' when Button3 copies it into the matching path setting.
            TextBox2.Text = OpenFileDialog1.FileName
        End If
    End Sub

End Class
