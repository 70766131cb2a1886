''' <summary>
''' Switches the interface language and turns automatic cleaning on or off. Each language picture
''' box rewrites captions and labels on Form1, Form5, Form8, Form11 and this form through their
''' My.Forms default instances, so only those shared instances show the new text. Form1.Label2
''' records the chosen language. Label5's text doubles as the auto-cleaning state, which decides
''' whether Form1.Timer1 is started or stopped.
''' </summary>
Public Class Form3
    Private Sub PictureBox2_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox2.Click
        My.Forms.Form1.Label2.Text = "Lingua:Italiana"
        ' The test compares against the text assigned just above, so the Italian captions below
        ' are applied on every click.
        If My.Forms.Form1.Label2.Text = "Lingua:Italiana" Then
            My.Forms.Form1.Label1.Text = "Altre Funzioni"
            My.Forms.Form1.Label4.Text = "Pulizia Cache"
            My.Forms.Form1.Label3.Text = "Pulizia File Temporanei"
            My.Forms.Form1.Label5.Text = "impostazioni"
            Me.Text = "Impostazioni"
            My.Forms.Form8.Text = "Pulire File Temporanei"
            My.Forms.Form5.Text = "Selezionare un Browser:"
            My.Forms.Form11.Text = "Altre Funzioni"
            My.Forms.Form11.Label1.Text = "Altre Funzioni"
            My.Forms.Form11.Label2.Text = "Velocizzatore di Internet"
            My.Forms.Form11.Label3.Text = "Velocizzatore di Windows"
            My.Forms.Form11.Label4.Text = "(Velocizzatore di giochi,Scansione di virus, Defrag registry)Prossimamente...."
            My.Forms.Form5.Label1.Text = "Selezionare un Browser (installato):"
            My.Forms.Form8.Button1.Text = "Pulisci"
        End If
    End Sub

    ''' <summary>
    ''' Applies the English captions with no condition, and sets the language label last, after all
    ''' the other text.
    ''' </summary>
    Private Sub PictureBox3_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox3.Click
        My.Forms.Form1.Label1.Text = "Other Functions"
        My.Forms.Form1.Label4.Text = "Clean Cache"
        My.Forms.Form1.Label3.Text = "Clean temp Files"
        My.Forms.Form1.Label5.Text = "Tools"
        Me.Text = "tools"
        My.Forms.Form8.Text = "Clean Temp Files"
        My.Forms.Form5.Text = "Select a Browser:"
        My.Forms.Form11.Text = "Other Functions :"
        My.Forms.Form11.Label1.Text = "Other Functions :"
        My.Forms.Form11.Label2.Text = "Internet Booster"
        My.Forms.Form11.Label3.Text = "Windows Booster"
        My.Forms.Form11.Label4.Text = "(Game Booster,Scanner Virus, Defrag registry)Coming Soon...."
        My.Forms.Form5.Label1.Text = "Choose Browser(Installed):"
        My.Forms.Form8.Button1.Text = "Clean"
        My.Forms.Form1.Label2.Text = "Language: English"
    End Sub

    Private Sub Form3_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub PictureBox4_Click(sender As System.Object, e As System.EventArgs) Handles PictureBox4.Click

        ' Label5's text is the only on/off state. Any text other than "Auto-Cleaning Off", such as
        ' an initial designer caption, switches to Off.
        If Label5.Text = "Auto-Cleaning Off" Then
            Label5.Text = "Auto-Cleaning On"
        Else
            Label5.Text = "Auto-Cleaning Off"
        End If

        ' The two checks read the new label text, so On starts Form1's timer and Off stops it.
        If Label5.Text = "Auto-Cleaning On" Then
            My.Forms.Form1.Timer1.Start()
        End If

        If Label5.Text = "Auto-Cleaning Off" Then
            My.Forms.Form1.Timer1.Stop()
        End If
    End Sub

    Private Sub Label4_Click(sender As System.Object, e As System.EventArgs)

    End Sub
End Class
