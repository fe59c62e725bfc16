/*
 * Displays generated HTML and lets the user copy it to the clipboard or save it to a text file in
 * Documents and open it in Notepad; the designer's Button1 and Button2 setters attach the two
 * click handlers.
 */
using System;
using System.Diagnostics;
using static Swift_Select_Tag_Generator.My.MyProject;

namespace Swift_Select_Tag_Generator;
public partial class Form2 : System.Windows.Forms.Form
{
    public Form2()
    {
        InitializeComponent();
    }

    private void Button1_Click(object sender, EventArgs e)
    {
        // Clipboard.SetText throws on an empty string, so empty text is skipped silently.
        if (!string.IsNullOrEmpty(TextBox1.Text))
        {
            System.Windows.Forms.Clipboard.SetText(TextBox1.Text, System.Windows.Forms.TextDataFormat.Text);
            System.Windows.Forms.MessageBox.Show("You have copied the HTML to your clipboard!");
        }
    }

    private void Button2_Click(object sender, EventArgs e)
    {
        string folder = Computer.FileSystem.SpecialDirectories.MyDocuments + @"\Contoso Apps" + @"\";
        if (!System.IO.Directory.Exists(folder))
        {
            System.IO.Directory.CreateDirectory(folder);
        }

        string fileName = folder + @"\swift_select_tag_generator.txt";
        // Passing false overwrites the file, so it holds only the latest HTML.
        Computer.FileSystem.WriteAllText(fileName, TextBox1.Text, false);
        Process.Start("notepad.exe", fileName);
    }
}
