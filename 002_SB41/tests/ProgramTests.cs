/*
 * Drives the whole WinForms program from an xUnit theory and checks the texts of the window that
 * Button10 opens. The checks run inside the message loop through a one-shot Application.Idle
 * handler, because Main blocks in Application.Run until Form1 closes.
 */
namespace SB41 {
    using System;
    using System.Linq;
    using System.Windows.Forms;
    using Xunit;
    
    
    // Runs the program's own Main; once Form1 is shown, records points with its buttons, picks the styles,
    // presses 戦略の提案 and reads the strategy window, then closes the windows so that Main returns.
    public class ProgramTests {
        
        /// <summary>
        /// Each won entry lists shot texts joined by →, one entry per recorded pattern.
        /// </summary>
        [Theory()]
        [InlineData("RadioButton1", "RadioButton6", new[] { "フォア前→バック奥", "フォア前→フォア奥→ミドル前" }, 
            "あなたは3球目攻撃が、1回成功し、(全体の50％)\r\nフォア前バック奥が1回成功しました。(全体の50％)", 
            "フォア→フォア→ミドル　の戦略をよく使えています", 
            "フォア→バック→バック→フォア→ミドル の戦略があまり使われていません。\r\n次からはフォアからミドルへの戦略を意識しましょう。\r\n最後にミドルへ打ち得点した回数　1回(全体の50％)")]
        [InlineData("RadioButton1", "RadioButton8", new[] { "バック前→バック奥→フォア奥→バック前" }, 
            "あなたは3球目攻撃が、0回成功し、(全体の0％)\r\nフォア前バック奥が0回成功しました。(全体の0％)", 
            "バック対バックのラリー→フォアに大きく動かしバック の戦略をよく使えています", 
            "")]
        [InlineData("RadioButton1", "RadioButton8", new[] { "フォア前→バック奥", "バック前" }, 
            "あなたは3球目攻撃が、1回成功し、(全体の50％)\r\nフォア前バック奥が1回成功しました。(全体の50％)", 
            "バック対バックのラリー→フォアに大きく動かしバック の戦略があまり使われていません。", 
            "")]
        public void StrategyWindowAdvisesOnTheChosenStyles(string own, string opponent, string[] won, string summary, string advice, string more) {
            string[] read = null;
            EventHandler idle = null;
            idle = (sender, e) => {
                // Removing itself first makes the sequence run only once.
                Application.Idle -= idle;
                Form1 form1 = SB41.My.MyProject.Forms.Form1;
                foreach (string pattern in won) {
                    foreach (string shot in pattern.Split('→')) {
                        // Single throws unless exactly one Form1 button carries the shot text, so
                        // a misspelled shot fails the case.
                        form1.Controls.OfType<Button>().Single(b => b.Text == shot).PerformClick();
                    }
                    form1.Button7.PerformClick();
                }
                form1.Button8.PerformClick();
                ((RadioButton)form1.Controls.Find(own, true)[0]).PerformClick();
                ((RadioButton)form1.Controls.Find(opponent, true)[0]).PerformClick();
                form1.Button10.PerformClick();
                // Takes the last open form to be the strategy window Button10 just opened.
                Form strategy = Application.OpenForms.Cast<Form>().Last();
                read = new[] { strategy.Controls["TextBox7"].Text, strategy.Controls["TextBox3"].Text, strategy.Controls["TextBox4"].Text, strategy.Controls["TextBox1"].Text, strategy.Controls["TextBox2"].Text };
                strategy.Close();
                // Closing Form1 ends Application.Run, so Main returns and the asserts read the
                // captured texts.
                form1.Close();
            };
            Application.Idle += idle;
            Program.Main();
            Assert.Equal(summary, read[0]);
            // Advice is checked only as a prefix, so further text may follow.
            Assert.StartsWith(advice, read[1]);
            Assert.Equal(more, read[2]);
            // TextBox1 must equal the pattern count, 2 in the first case, and TextBox2 must be 1.
            Assert.Equal(new[] { won.Length.ToString(), "1" }, read.Skip(3));
        }
    }
}
