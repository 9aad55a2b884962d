' Loads the first Options row into bound text boxes, restyles the form's own controls with the
' font name, size and back color stored there, and saves edits back through the table adapter
' manager. A shared default instance makes the form act as one global window: DefInstance builds a
' new form when none exists or the last one is disposed, and it raises a flag so the constructor
' registers that form. Buttons open a web page, a mail draft or the local EULA text file, or close
' the form.
Partial Friend Class HELPParse1 : Inherits Form
    Private Shared m_vb6FormDefInstance As HELPParse1
    ''' <summary>
    ''' True only while DefInstance's getter is constructing, which tells New to register itself as
    ''' the default.
    ''' </summary>
    Private Shared m_InitializingDefInstance As Boolean

    Public Sub New()
        MyBase.New()
        ' Only the first instance registers, so later instances leave the existing default in
        ' place.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Assembly.EntryPoint is Nothing when there is no entry point, and the empty Catch
                ' swallows the resulting exception, so the form is simply not registered.
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Public Shared Property DefInstance() As HELPParse1
        Get
            ' A disposed form cannot be shown again, so it is replaced on the next access.
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New HELPParse1()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As HELPParse1)
            ' Assigning Nothing makes the next Get build a fresh instance.
            m_vb6FormDefInstance = Value
        End Set
    End Property

    Private Sub HELPParse1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill must run before the font lines below, because they read the first Options row
        ' through the bound text boxes.
        Me.OptionsTableAdapter.Fill(Me.DB1DataSet.Options)

        ' FontSizeOf takes "12" or "10.5", and gives 10 for an empty size. The FontStyle column is
        ' not read, so every font set here is bold.
        Me.IDTextBox.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)

        Me.FontNameTextBox.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        Me.FontNameTextBox.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        Me.FontSizeTextBox.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        Me.FontStyleTextBox.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        Me.FontColorTextBox.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        Me.Back_ColorTextBox.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        Me.IDLabel.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        'labels
        Me.FontNameLabel.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        Me.FontStyleLabel.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        Me.FontSizeLabel.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        Me.FontColorLabel.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        Me.BackColorLabel.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        'buttons
        Me.ButtonWebSite.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)
        Me.ButtonMail.Font = New Font(FontNameTextBox.Text, FontSizeOf(FontSizeTextBox.Text), FontStyle.Bold)

        ' FromHtml reads text such as "#FF0000" or a color name, and text it cannot parse raises
        ' an exception here.
        Me.BackColor = System.Drawing.ColorTranslator.FromHtml(Back_ColorTextBox.Text)
    End Sub
    Private Sub OptionsBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsBindingNavigatorSaveItem.Click
        ' Validate commits the focused box's pending value, and EndEdit pushes the current row
        ' into the DataSet; without either step, UpdateAll would miss the latest edit.
        Me.Validate()
        Me.OptionsBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.DB1DataSet)
    End Sub

    Private Sub ButtonWebSite_Click(sender As Object, e As EventArgs) Handles ButtonWebSite.Click
        Dim Link As String = "http://www.AllaVan.Biz"
        ' Starting a URL relies on the shell to open it in the default browser.
        System.Diagnostics.Process.Start(Link)
    End Sub

    Private Sub ButtonMail_Click(sender As Object, e As EventArgs) Handles ButtonMail.Click
        Dim objProcess As New System.Diagnostics.Process()
        ' The shell hands the mailto URI to the default mail client, which takes the subject and
        ' body from its query.
        objProcess.StartInfo.FileName = "mailto:info@AllaVan.Biz?subject=Email from Correct Email 8.1&body=Email from Correct Email 8.1"
        objProcess.Start()
    End Sub

    Private Sub ButtonBack_Click(sender As Object, e As EventArgs) Handles ButtonBack.Click
        ' If the form was shown modelessly, closing disposes it, and DefInstance then builds a new
        ' one.
        Me.Close() 'go back
    End Sub

    Private Sub ButtonEula_Click(sender As Object, e As EventArgs) Handles ButtonEula.Click
        ' The relative path resolves against the current working directory and opens with the
        ' program associated with .txt files.
        Process.Start("EULA.txt")
    End Sub
End Class
