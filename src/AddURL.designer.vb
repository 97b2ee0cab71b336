<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddURL
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.UrlTextBox = New System.Windows.Forms.TextBox
        Me.UrlLabel = New System.Windows.Forms.Label
        Me.NameTextBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.CategoryBox = New System.Windows.Forms.ComboBox
        Me.CategoryLabel = New System.Windows.Forms.Label
        Me.AddButton = New System.Windows.Forms.Button
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.ItemsListBox = New System.Windows.Forms.ListBox
        Me.ListLabel = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'UrlTextBox
        '
        Me.UrlTextBox.Location = New System.Drawing.Point(13, 25)
        Me.UrlTextBox.Name = "TextBox1"
        Me.UrlTextBox.Size = New System.Drawing.Size(117, 20)
        Me.UrlTextBox.TabIndex = 0
        '
        'UrlLabel
        '
        Me.UrlLabel.AutoSize = True
        Me.UrlLabel.Location = New System.Drawing.Point(10, 9)
        Me.UrlLabel.Name = "Label1"
        Me.UrlLabel.Size = New System.Drawing.Size(64, 13)
        Me.UrlLabel.TabIndex = 1
        Me.UrlLabel.Text = "URL:"
        '
        'NameTextBox
        '
        Me.NameTextBox.Location = New System.Drawing.Point(136, 25)
        Me.NameTextBox.Name = "TextBox2"
        Me.NameTextBox.Size = New System.Drawing.Size(117, 20)
        Me.NameTextBox.TabIndex = 2
        '
        'NameLabel
        '
        Me.NameLabel.AutoSize = True
        Me.NameLabel.Location = New System.Drawing.Point(133, 9)
        Me.NameLabel.Name = "Label2"
        Me.NameLabel.Size = New System.Drawing.Size(35, 13)
        Me.NameLabel.TabIndex = 3
        Me.NameLabel.Text = "Radio name:"
        '
        'CategoryBox
        '
        Me.CategoryBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CategoryBox.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CategoryBox.FormattingEnabled = True
        Me.CategoryBox.Items.AddRange(New Object() {"Genre...", "40's", "50's", "60's", "70's", "80's", "90's", "Alternative", "American", "Ambient", "Anime", "Asian", "Australian", "Blues", "Cartoon", "Chill", "Christian", "Classic", "Country", "Dance", "DJ Mix", "European", "Folk", "Funky Chicken", "International", "IRC", "Jazz", "Latin", "Mellow Easy Listening", "Metal", "NES", "New Age", "Oldies", "Pop", "Rock", "Shoutcast", "Smooth Jazz", "Soul", "Soundtrack", "Talk", "Top 40"})
        Me.CategoryBox.Location = New System.Drawing.Point(13, 152)
        Me.CategoryBox.Name = "ComboBox1"
        Me.CategoryBox.Size = New System.Drawing.Size(239, 21)
        Me.CategoryBox.TabIndex = 4
        '
        'CategoryLabel
        '
        Me.CategoryLabel.AutoSize = True
        Me.CategoryLabel.BackColor = System.Drawing.Color.Transparent
        Me.CategoryLabel.Location = New System.Drawing.Point(10, 136)
        Me.CategoryLabel.Name = "Label3"
        Me.CategoryLabel.Size = New System.Drawing.Size(55, 13)
        Me.CategoryLabel.TabIndex = 5
        Me.CategoryLabel.Text = "Category:"
        '
        'AddButton
        '
        Me.AddButton.Enabled = False
        Me.AddButton.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.AddButton.Location = New System.Drawing.Point(178, 179)
        Me.AddButton.Name = "Button1"
        Me.AddButton.Size = New System.Drawing.Size(75, 23)
        Me.AddButton.TabIndex = 6
        Me.AddButton.Text = "Add radio"
        Me.AddButton.UseVisualStyleBackColor = True
        '
        'NoteLabel
        '
        Me.NoteLabel.AutoSize = True
        Me.NoteLabel.ForeColor = System.Drawing.Color.Gray
        Me.NoteLabel.Location = New System.Drawing.Point(12, 184)
        Me.NoteLabel.Name = "Label4"
        Me.NoteLabel.Size = New System.Drawing.Size(144, 13)
        Me.NoteLabel.TabIndex = 7
        Me.NoteLabel.Text = "Fields with * are required."
        '
        'ItemsListBox
        '
        Me.ItemsListBox.FormattingEnabled = True
        Me.ItemsListBox.Items.AddRange(New Object() {"Rock", "Pop", "Jazz", "Top 40", "Disco", "Electronic", "Country", "Classical", "Folk", "Latin", "Reggae", "Punk", "Metal", "Ambient", "Techno", "Mellow", "Trance", "Blues", "Funky", "Alternative", "New age", "Unknown"})
        Me.ItemsListBox.Location = New System.Drawing.Point(13, 64)
        Me.ItemsListBox.Name = "ListBox1"
        Me.ItemsListBox.Size = New System.Drawing.Size(240, 69)
        Me.ItemsListBox.TabIndex = 10
        '
        'ListLabel
        '
        Me.ListLabel.AutoSize = True
        Me.ListLabel.BackColor = System.Drawing.Color.Transparent
        Me.ListLabel.Location = New System.Drawing.Point(10, 48)
        Me.ListLabel.Name = "Label6"
        Me.ListLabel.Size = New System.Drawing.Size(36, 13)
        Me.ListLabel.TabIndex = 11
        Me.ListLabel.Text = "Genre:"
        '
        'AddURL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(267, 217)
        Me.Controls.Add(Me.ListLabel)
        Me.Controls.Add(Me.ItemsListBox)
        Me.Controls.Add(Me.NoteLabel)
        Me.Controls.Add(Me.AddButton)
        Me.Controls.Add(Me.CategoryLabel)
        Me.Controls.Add(Me.CategoryBox)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.NameTextBox)
        Me.Controls.Add(Me.UrlLabel)
        Me.Controls.Add(Me.UrlTextBox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AddURL"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Radioz - Add Radio"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UrlTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UrlLabel As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents CategoryBox As System.Windows.Forms.ComboBox
    Friend WithEvents CategoryLabel As System.Windows.Forms.Label
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents ItemsListBox As System.Windows.Forms.ListBox
    Friend WithEvents ListLabel As System.Windows.Forms.Label
End Class
