namespace SB41 {
    using System;
    using System.Windows.Forms;
    
    
    internal static class Program {
        
        // Form1's default instance, which both Form2s read; its 戦略の提案 button opens the C# Form2.
        [STAThread()]
        internal static void Main() {
            SB41.My.MyProject.Forms.Form1.Button10.Click += new System.EventHandler(Program.Button10_Click);
            Application.Run(SB41.My.MyProject.Forms.Form1);
        }
        
        private static void Button10_Click(object sender, System.EventArgs e) {
            new Form2().Show();
        }
    }
}
