/*
 * Confirmation dialog for the names file. Button2 marks form1's Button9 as done and deletes the
 * file, while Button1 closes the dialog without deleting it.
 */
namespace default1
{
    public partial class deletenames : System.Windows.Forms.Form
    {
        public deletenames() 
		{
            this.Load += new System.EventHandler(deletenames_Load);
            InitializeComponent();
        }

        /// <summary>
        /// Reading My.Forms.form1 creates a new form1 if this thread has none or the existing one
        /// was disposed.
        /// </summary>
        private void Button2_Click(object sender, System.EventArgs e)
        {

            // לסדר את הטקסט של החלון הקודם בחזרה
            default1.My.MyProject.Forms.form1.Button9.BackColor = System.Drawing.Color.GreenYellow;
            default1.My.MyProject.Forms.form1.Button9.Text = "בוצע";

            // מחיקת קובץ הלקוחות
            try
            {
                Microsoft.VisualBasic.FileSystem.Kill("c:\\turbo\\names.txt");
            }
            catch (System.Exception ex)
            {
                // Errors from Kill, such as a missing file, are recorded and then cleared, so the
                // dialog still closes.
                Microsoft.VisualBasic.CompilerServices.ProjectData.SetProjectError(ex);
                Microsoft.VisualBasic.CompilerServices.ProjectData.ClearProjectError();
            }
            // סגירת חלון המחיקה
            this.Close();

        }

        private void Button1_Click(object sender, System.EventArgs e)
        {
            this.Close();
        }

        private void deletenames_Load(object sender, System.EventArgs e)
        {

        }
    }
}
