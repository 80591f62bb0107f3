/*
 * Builds a results window that reads another form's state once, when it loads, and turns it into
 * displayed lists and advice text. The constructor attaches Form2_Load and then calls
 * InitializeComponent, which creates and places ten controls. When the form loads, the two list
 * boxes are bound to collections held by Form1, and two values are copied from Form1's text boxes.
 * Fixed thresholds applied to Form1's percentage fields then choose which message strings fill the
 * three multiline boxes. The shown code writes no fields on Form1. A static list holds weak
 * references to each constructed Form2.
 */
namespace SB41 {
    using System;
    using System.Collections.Generic;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Drawing;
    using System.Windows.Forms;
    
    
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class Form2 : System.Windows.Forms.Form {
        
        private System.ComponentModel.IContainer components;
        
        /// <summary>
        /// Each control is stored in a private backing field and reached only through the property
        /// named in the attribute, so assignments in InitializeComponent and reads in Form2_Load
        /// both go through those properties.
        /// </summary>
        [System.Runtime.CompilerServices.AccessedThroughProperty("ListBox1")]
        private System.Windows.Forms.ListBox _ListBox1;
        
        [System.Runtime.CompilerServices.AccessedThroughProperty("ListBox2")]
        private System.Windows.Forms.ListBox _ListBox2;
        
        [System.Runtime.CompilerServices.AccessedThroughProperty("TextBox1")]
        private System.Windows.Forms.TextBox _TextBox1;
        
        [System.Runtime.CompilerServices.AccessedThroughProperty("TextBox2")]
        private System.Windows.Forms.TextBox _TextBox2;
        
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label2")]
        private System.Windows.Forms.Label _Label2;
        
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label1")]
        private System.Windows.Forms.Label _Label1;
        
        [System.Runtime.CompilerServices.AccessedThroughProperty("TextBox7")]
        private System.Windows.Forms.TextBox _TextBox7;
        
        [System.Runtime.CompilerServices.AccessedThroughProperty("Label9")]
        private System.Windows.Forms.Label _Label9;
        
        [System.Runtime.CompilerServices.AccessedThroughProperty("TextBox3")]
        private System.Windows.Forms.TextBox _TextBox3;
        
        [System.Runtime.CompilerServices.AccessedThroughProperty("TextBox4")]
        private System.Windows.Forms.TextBox _TextBox4;
        
        /// <summary>
        /// Shared by every Form2 instance. Because it holds WeakReference entries, being in the
        /// list does not keep a closed form from being garbage-collected.
        /// </summary>
        private static List<WeakReference> __ENCList = new List<WeakReference>();
        
        /// <summary>
        /// The Load handler is attached before InitializeComponent runs. This is safe because Load
        /// fires only later, when the form is first shown, and by then every control exists.
        /// </summary>
        [DebuggerNonUserCode()]
        public Form2() {
            this.Load += new System.EventHandler(this.Form2_Load);
            // Registers this instance in the shared weak-reference list before the controls are
            // built.
            __ENCAddToList(this);
            this.InitializeComponent();
        }
        
        /// <summary>
        /// Appends a weak reference to the list. When the list is full, it first removes dead
        /// entries so the list does not grow without limit as forms are created and collected.
        /// </summary>
        [DebuggerNonUserCode()]
        private static void __ENCAddToList(object value) {
            // The list is static and can be reached from any thread that constructs a Form2, so
            // compaction and Add run under one lock.
            lock(__ENCList) {
                // Compaction runs only when Count has reached Capacity, which is when the next Add
                // would have to grow the backing array.
                if ((__ENCList.Count == __ENCList.Capacity)) {
                    int count = 0;
                    // Stable in-place compaction: each live entry is copied down to index count.
                    // For example, with entries [live, dead, live], the third entry moves to index
                    // 1 and count ends at 2.
                    for (int i = 0; i < __ENCList.Count; i++) {
                        if (__ENCList[i].IsAlive) {
                            if ((i != count)) {
                                __ENCList[count] = __ENCList[i];
                            }
                            count += 1;
                        }
                    }
                    // Everything from index count onward is either dead or a stale copy of an
                    // entry already moved down, so the whole tail is dropped.
                    __ENCList.RemoveRange(count, (__ENCList.Count - count));
                    // Capacity is shrunk to the live count, so the list is full again right away.
                    // If any entries were removed, the Add below then grows the array, and the
                    // next compaction happens only when that new capacity is reached.
                    __ENCList.Capacity = __ENCList.Count;
                }
                __ENCList.Add(new WeakReference(value));
            }
        }
        
        /// <summary>
        /// Disposes the components container if one was created, then the form itself.
        /// </summary>
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing) {
            // The try/finally makes base.Dispose run even if disposing the container throws.
            try {
                // When disposing is false (the finalizer path), managed objects such as the
                // container are left untouched, and only the base class cleans up.
                if ((disposing && (this.components != null))) {
                    this.components.Dispose();
                }
            }
            finally {
                base.Dispose(disposing);
            }
        }
        
        /// <summary>
        /// Creates all controls, sets their fonts, positions, sizes and colours, and adds them to
        /// the form. Layout is suspended while this happens, so sizing is not recalculated after
        /// every property change.
        /// </summary>
        [DebuggerStepThrough()]
        private void InitializeComponent() {
            this.ListBox1 = new System.Windows.Forms.ListBox();
            this.ListBox2 = new System.Windows.Forms.ListBox();
            this.TextBox1 = new System.Windows.Forms.TextBox();
            this.TextBox2 = new System.Windows.Forms.TextBox();
            this.Label2 = new System.Windows.Forms.Label();
            this.Label1 = new System.Windows.Forms.Label();
            this.TextBox7 = new System.Windows.Forms.TextBox();
            this.Label9 = new System.Windows.Forms.Label();
            this.TextBox3 = new System.Windows.Forms.TextBox();
            this.TextBox4 = new System.Windows.Forms.TextBox();
            this.SuspendLayout();
            // 
            // ListBox1
            // 
            this.ListBox1.Font = new System.Drawing.Font("MS UI Gothic", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.ListBox1.FormattingEnabled = true;
            this.ListBox1.ItemHeight = 21;
            this.ListBox1.Location = new System.Drawing.Point(104, 46);
            this.ListBox1.Name = "ListBox1";
            this.ListBox1.ScrollAlwaysVisible = true;
            this.ListBox1.Size = new System.Drawing.Size(296, 277);
            this.ListBox1.TabIndex = 0;
            // 
            // ListBox2
            // 
            this.ListBox2.Font = new System.Drawing.Font("MS UI Gothic", 15.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.ListBox2.FormattingEnabled = true;
            this.ListBox2.ItemHeight = 21;
            this.ListBox2.Location = new System.Drawing.Point(487, 46);
            this.ListBox2.Name = "ListBox2";
            this.ListBox2.ScrollAlwaysVisible = true;
            this.ListBox2.Size = new System.Drawing.Size(291, 277);
            this.ListBox2.TabIndex = 0;
            // 
            // TextBox1
            // 
            this.TextBox1.Font = new System.Drawing.Font("MS UI Gothic", 21.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.TextBox1.Location = new System.Drawing.Point(215, 340);
            this.TextBox1.Name = "TextBox1";
            this.TextBox1.Size = new System.Drawing.Size(45, 36);
            this.TextBox1.TabIndex = 1;
            this.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // TextBox2
            // 
            this.TextBox2.Font = new System.Drawing.Font("MS UI Gothic", 21.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.TextBox2.Location = new System.Drawing.Point(614, 346);
            this.TextBox2.Name = "TextBox2";
            this.TextBox2.Size = new System.Drawing.Size(45, 36);
            this.TextBox2.TabIndex = 1;
            this.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center;
            // 
            // Label2
            // 
            this.Label2.AutoSize = true;
            this.Label2.Font = new System.Drawing.Font("MS UI Gothic", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label2.Location = new System.Drawing.Point(577, 24);
            this.Label2.Name = "Label2";
            this.Label2.Size = new System.Drawing.Size(106, 19);
            this.Label2.TabIndex = 3;
            this.Label2.Text = "失点パターン";
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Font = new System.Drawing.Font("MS UI Gothic", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label1.Location = new System.Drawing.Point(190, 24);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(106, 19);
            this.Label1.TabIndex = 2;
            this.Label1.Text = "得点パターン";
            // 
            // TextBox7
            // 
            this.TextBox7.Font = new System.Drawing.Font("MS UI Gothic", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.TextBox7.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))));
            this.TextBox7.Location = new System.Drawing.Point(73, 404);
            this.TextBox7.Multiline = true;
            this.TextBox7.Name = "TextBox7";
            this.TextBox7.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            this.TextBox7.Size = new System.Drawing.Size(772, 75);
            this.TextBox7.TabIndex = 13;
            // 
            // Label9
            // 
            this.Label9.AutoSize = true;
            this.Label9.BackColor = System.Drawing.Color.White;
            this.Label9.Font = new System.Drawing.Font("MS UI Gothic", 24F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.Label9.ForeColor = System.Drawing.Color.Blue;
            this.Label9.Location = new System.Drawing.Point(12, 359);
            this.Label9.Name = "Label9";
            this.Label9.Size = new System.Drawing.Size(174, 33);
            this.Label9.TabIndex = 14;
            this.Label9.Text = "戦略の提案";
            // 
            // TextBox3
            // 
            this.TextBox3.Font = new System.Drawing.Font("MS UI Gothic", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.TextBox3.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))));
            this.TextBox3.Location = new System.Drawing.Point(73, 485);
            this.TextBox3.Multiline = true;
            this.TextBox3.Name = "TextBox3";
            this.TextBox3.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            this.TextBox3.Size = new System.Drawing.Size(772, 77);
            this.TextBox3.TabIndex = 13;
            // 
            // TextBox4
            // 
            this.TextBox4.Font = new System.Drawing.Font("MS UI Gothic", 14.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(128)));
            this.TextBox4.ForeColor = System.Drawing.Color.FromArgb(((int)(((byte)(192)))), ((int)(((byte)(0)))), ((int)(((byte)(0)))));
            this.TextBox4.Location = new System.Drawing.Point(73, 568);
            this.TextBox4.Multiline = true;
            this.TextBox4.Name = "TextBox4";
            this.TextBox4.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            this.TextBox4.Size = new System.Drawing.Size(772, 77);
            this.TextBox4.TabIndex = 13;
            // 
            // Form2
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = System.Drawing.Color.FromArgb(((int)(((byte)(255)))), ((int)(((byte)(255)))), ((int)(((byte)(192)))));
            this.ClientSize = new System.Drawing.Size(903, 657);
            this.Controls.Add(this.Label9);
            this.Controls.Add(this.TextBox4);
            this.Controls.Add(this.TextBox3);
            this.Controls.Add(this.TextBox7);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.TextBox2);
            this.Controls.Add(this.TextBox1);
            this.Controls.Add(this.ListBox2);
            this.Controls.Add(this.ListBox1);
            this.Name = "Form2";
            this.Text = "Form2";
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        
        internal virtual System.Windows.Forms.ListBox ListBox1 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._ListBox1;
            }
            // The Synchronized option locks on this instance for the duration of the setter. The
            // same pattern repeats for every control property below.
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ListBox1 = value;
            }
        }
        
        internal virtual System.Windows.Forms.ListBox ListBox2 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._ListBox2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._ListBox2 = value;
            }
        }
        
        internal virtual System.Windows.Forms.TextBox TextBox1 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._TextBox1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox1 = value;
            }
        }
        
        internal virtual System.Windows.Forms.TextBox TextBox2 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._TextBox2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox2 = value;
            }
        }
        
        internal virtual System.Windows.Forms.Label Label2 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Label2;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Label2 = value;
            }
        }
        
        internal virtual System.Windows.Forms.Label Label1 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Label1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Label1 = value;
            }
        }
        
        internal virtual System.Windows.Forms.TextBox TextBox7 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._TextBox7;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox7 = value;
            }
        }
        
        internal virtual System.Windows.Forms.Label Label9 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._Label9;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._Label9 = value;
            }
        }
        
        internal virtual System.Windows.Forms.TextBox TextBox3 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._TextBox3;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox3 = value;
            }
        }
        
        internal virtual System.Windows.Forms.TextBox TextBox4 {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return this._TextBox4;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set {
                this._TextBox4 = value;
            }
        }
        
        /// <summary>
        /// Fills the form from Form1. It binds both lists, copies two text values, and then runs a
        /// series of independent checks, one for each pair of selected radio buttons. Each pair
        /// writes a summary into TextBox7 and advice into TextBox3, and sometimes TextBox4.
        /// </summary>
        private void Form2_Load(object sender, System.EventArgs e) {
            // The list boxes show whatever collections Form1 exposes as setj and seta. Binding
            // uses the collection object itself, so what appears depends on that object's contents
            // when the binding is set.
            this.ListBox1.DataSource = SB41.My.MyProject.Forms.Form1.setj;
            this.ListBox2.DataSource = SB41.My.MyProject.Forms.Form1.seta;
            // These are plain one-time copies of Form1's text boxes. Later edits on either form
            // are not carried across.
            this.TextBox1.Text = SB41.My.MyProject.Forms.Form1.TextBox3.Text;
            this.TextBox2.Text = SB41.My.MyProject.Forms.Form1.TextBox4.Text;
            // Each block below is a separate if, not an else-if. If more than one pairing were
            // true at the same time, a later block would overwrite the text an earlier one wrote.
            // Pairings that have no block here, such as RadioButton2 with RadioButton8 or
            // RadioButton3 with RadioButton9, leave all three advice boxes with their initial
            // text.
            if ((SB41.My.MyProject.Forms.Form1.RadioButton1.Checked == true)) {
                if ((SB41.My.MyProject.Forms.Form1.RadioButton6.Checked == true)) {
                    // The same summary is built in every block: the values of san, pa1, fo and pa2
                    // are converted to text and placed between fixed phrases. The \r\n pair breaks
                    // the multiline box into two lines.
                    this.TextBox7.Text = ((((((((("あなたは3球目攻撃が、" + SB41.My.MyProject.Forms.Form1.san) 
                                    + ("回成功し、(全体の" + SB41.My.MyProject.Forms.Form1.pa1))) 
                                    + ("％)\r\nフォア前バック奥が" + SB41.My.MyProject.Forms.Form1.fo))) 
                                    + ("回成功しました。(全体の" + SB41.My.MyProject.Forms.Form1.pa2))) 
                                    + "％)"));
                    // The threshold is strict. A value of 49 selects the first message, and 50 or
                    // more selects the second.
                    if ((SB41.My.MyProject.Forms.Form1.ss1a < 50)) {
                        this.TextBox3.Text = "フォア→フォア→ミドル の戦略があまり使われていません。\r\n次からはフォアからミドルへの戦略を意識し、相手の体勢を崩すことを意識してください。";
                    }
                    else {
                        this.TextBox3.Text = "フォア→フォア→ミドル　の戦略をよく使えています\r\n続けて最大の弱点であるミドルを攻めて、相手の体勢を崩すことを意識してください。";
                    }
                    // Both branches append ss3 and ss3a to the message, so TextBox4 reports that
                    // count and percentage whatever ss2a is. Only the leading sentence changes.
                    if ((SB41.My.MyProject.Forms.Form1.ss2a < 50)) {
                        this.TextBox4.Text = (("フォア→バック→バック→フォア→ミドル の戦略があまり使われていません。\r\n次からはフォアからミドル" +
                            "への戦略を意識しましょう。\r\n最後にミドルへ打ち得点した回数　" + SB41.My.MyProject.Forms.Form1.ss3) 
                            + ("回(全体の" + SB41.My.MyProject.Forms.Form1.ss3a 
                            + "％)"));
                    }
                    else {
                        this.TextBox4.Text = (("フォア→バック→バック→フォア→ミドル の戦略をよく使えています。\r\n最後にミドルへ打ち得点した回数　" + SB41.My.MyProject.Forms.Form1.ss3) 
                            + ("回(全体の" + SB41.My.MyProject.Forms.Form1.ss3a 
                            + "％)"));
                    }
                }
            }
            // This pairing, and the next two, fill only TextBox7 and TextBox3. TextBox4 keeps
            // whatever it already held.
            if ((SB41.My.MyProject.Forms.Form1.RadioButton1.Checked == true)) {
                if ((SB41.My.MyProject.Forms.Form1.RadioButton7.Checked == true)) {
                    this.TextBox7.Text = ((((((((("あなたは3球目攻撃が、" + SB41.My.MyProject.Forms.Form1.san) 
                                    + ("回成功し、(全体の" + SB41.My.MyProject.Forms.Form1.pa1))) 
                                    + ("％)\r\nフォア前バック奥が" + SB41.My.MyProject.Forms.Form1.fo))) 
                                    + ("回成功しました。(全体の" + SB41.My.MyProject.Forms.Form1.pa2))) 
                                    + "％)"));
                    // Same 50 cut-off as above, applied to sp1a.
                    if ((SB41.My.MyProject.Forms.Form1.sp1a < 50)) {
                        this.TextBox3.Text = "バックへメインで打つ→フォア の戦略があまり使われていません。\r\n次からはテンポを狂わすボールを送り" +
                            "、時に速攻を仕掛けることを意識しましょう。";
                    }
                    else {
                        this.TextBox3.Text = "バックへメインで打つ→フォア の戦略をよく使えています\r\n続けて一定のテンポにならないようにしましょう。";
                    }
                }
            }
            // RadioButton1 combined with RadioButton8, the third selection in the second group
            // that RadioButton1 is paired with.
            if ((SB41.My.MyProject.Forms.Form1.RadioButton1.Checked == true)) {
                if ((SB41.My.MyProject.Forms.Form1.RadioButton8.Checked == true)) {
                    this.TextBox7.Text = ((((((((("あなたは3球目攻撃が、" + SB41.My.MyProject.Forms.Form1.san) 
                                    + ("回成功し、(全体の" + SB41.My.MyProject.Forms.Form1.pa1))) 
                                    + ("％)\r\nフォア前バック奥が" + SB41.My.MyProject.Forms.Form1.fo))) 
                                    + ("回成功しました。(全体の" + SB41.My.MyProject.Forms.Form1.pa2))) 
                                    + "％)"));
                    // The test uses sd1a. Below 50 gives the first message, and 50 or above gives
                    // the second.
                    if ((SB41.My.MyProject.Forms.Form1.sd1a < 50)) {
                        this.TextBox3.Text = "バック対バックのラリー→フォアに大きく動かしバック の戦略があまり使われていません。\r\nペンの弱点はやは" +
                            "りバック、相手を回りこませるようなこの戦略を意識しましょう。";
                    }
                    else {
                        this.TextBox3.Text = "バック対バックのラリー→フォアに大きく動かしバック の戦略をよく使えています\r\nペンの弱点はやはりバック、引き続き相手を混乱させてください。";
                    }
                }
            }
            // RadioButton1 combined with RadioButton9. The summary in TextBox7 is identical to the
            // other blocks.
            if ((SB41.My.MyProject.Forms.Form1.RadioButton1.Checked == true)) {
                if ((SB41.My.MyProject.Forms.Form1.RadioButton9.Checked == true)) {
                    this.TextBox7.Text = ((((((((("あなたは3球目攻撃が、" + SB41.My.MyProject.Forms.Form1.san) 
                                    + ("回成功し、(全体の" + SB41.My.MyProject.Forms.Form1.pa1))) 
                                    + ("％)\r\nフォア前バック奥が" + SB41.My.MyProject.Forms.Form1.fo))) 
                                    + ("回成功しました。(全体の" + SB41.My.MyProject.Forms.Form1.pa2))) 
                                    + "％)"));
                    // The test uses sc1a with the same strict below-50 rule.
                    if ((SB41.My.MyProject.Forms.Form1.sc1a < 50)) {
                        this.TextBox3.Text = "前後に揺さぶり、前に寄せた後両ハンド の戦略があまり使われていません。\r\n前後に揺さぶることを基本" +
                            "戦術として意識しましょう。";
                    }
                    else {
                        this.TextBox3.Text = "前後に揺さぶり、前に寄せた後両ハンド  の戦略をよく使えています。\r\nフォアハンドだけで攻めてしまわず" +
                            "、両ハンドで攻撃しましょう。";
                    }
                }
            }
            // The blocks for RadioButton2 use their own percentage fields (ds, dd and dc), so the
            // messages reflect different counters than the RadioButton1 blocks.
            if ((SB41.My.MyProject.Forms.Form1.RadioButton2.Checked == true)) {
                if ((SB41.My.MyProject.Forms.Form1.RadioButton6.Checked == true)) {
                    this.TextBox7.Text = ((((((((("あなたは3球目攻撃が、" + SB41.My.MyProject.Forms.Form1.san) 
                                    + ("回成功し、(全体の" + SB41.My.MyProject.Forms.Form1.pa1))) 
                                    + ("％)\r\nフォア前バック奥が" + SB41.My.MyProject.Forms.Form1.fo))) 
                                    + ("回成功しました。(全体の" + SB41.My.MyProject.Forms.Form1.pa2))) 
                                    + "％)"));
                    // ds1a picks the TextBox3 message, and ds2a below picks the TextBox4 message.
                    // The two are tested separately, so any combination of the two messages can
                    // appear.
                    if ((SB41.My.MyProject.Forms.Form1.ds1a < 50)) {
                        this.TextBox3.Text = "ミドルから空いたコースに大きく振る の戦略があまり使われていません。\r\nシェーク最大の弱点であるミド" +
                            "ルを突くことを意識しましょう。";
                    }
                    else {
                        this.TextBox3.Text = "ミドルから空いたコースへ大きく振る  の戦略をよく使えています。\r\n次からもシェーク最大の弱点であるミド" +
                            "ルを突くことを意識しましょう。";
                    }
                    // Same 50 cut-off, applied to ds2a. This result fills TextBox4.
                    if ((SB41.My.MyProject.Forms.Form1.ds2a < 50)) {
                        this.TextBox4.Text = "左右へ揺さぶってから→とどめにミドルへ打つ の戦略があまり使われていません。\r\nシェーク最大の弱点である" +
                            "ミドルを突くことを意識しましょう。";
                    }
                    else {
                        this.TextBox4.Text = "左右へ揺さぶってから→とどめにミドルへ打つ  の戦略をよく使えています。\r\nシェーク攻撃型と同じ戦略になるが" +
                            "、ミドルを攻めることが必勝法です。";
                    }
                }
            }
            // This pairing writes only TextBox3 after the summary.
            if ((SB41.My.MyProject.Forms.Form1.RadioButton2.Checked == true)) {
                if ((SB41.My.MyProject.Forms.Form1.RadioButton7.Checked == true)) {
                    this.TextBox7.Text = ((((((((("あなたは3球目攻撃が、" + SB41.My.MyProject.Forms.Form1.san) 
                                    + ("回成功し、(全体の" + SB41.My.MyProject.Forms.Form1.pa1))) 
                                    + ("％)\r\nフォア前バック奥が" + SB41.My.MyProject.Forms.Form1.fo))) 
                                    + ("回成功しました。(全体の" + SB41.My.MyProject.Forms.Form1.pa2))) 
                                    + "％)"));
                    // dd1a below 50 selects the first message. At 50 or above, the second message
                    // is used.
                    if ((SB41.My.MyProject.Forms.Form1.dd1a < 50)) {
                        this.TextBox3.Text = "少しでも早いタイミングで攻める の戦略があまり使われていません。\r\nいかに先手を取るか、いかに自" +
                            "分はフォア主戦で戦うかを意識しましょう。";
                    }
                    else {
                        this.TextBox3.Text = "少しでも早いタイミングで攻める  の戦略をよく使えています。\r\n次からも、いかに先手を取るかを意識しましょう。";
                    }
                }
            }
            // RadioButton2 combined with RadioButton9 fills all three boxes.
            if ((SB41.My.MyProject.Forms.Form1.RadioButton2.Checked == true)) {
                if ((SB41.My.MyProject.Forms.Form1.RadioButton9.Checked == true)) {
                    this.TextBox7.Text = ((((((((("あなたは3球目攻撃が、" + SB41.My.MyProject.Forms.Form1.san) 
                                    + ("回成功し、(全体の" + SB41.My.MyProject.Forms.Form1.pa1))) 
                                    + ("％)\r\nフォア前バック奥が" + SB41.My.MyProject.Forms.Form1.fo))) 
                                    + ("回成功しました。(全体の" + SB41.My.MyProject.Forms.Form1.pa2))) 
                                    + "％)"));
                    // The threshold for dc1a is 50.
                    if ((SB41.My.MyProject.Forms.Form1.dc1a < 50)) {
                        this.TextBox3.Text = "ワンコースにドライブで粘り、最後のミドルもしくは逆コースに打つ の戦略があまり使われていません。\r\n" +
                            "オールフォアで動き、連続ドライブから最後はスマッシュで決めることを意識しましょう。";
                    }
                    else {
                        this.TextBox3.Text = "ワンコースにドライブで粘り、最後のミドルもしくは逆コースに打つ の戦略をよく使えています。\r\n次からも" +
                            "、オールフォア→連続ドライブ後のスマッシュを意識しましょう。";
                    }
                    // This check uses a lower threshold of 10, not 50. For example, dc2a = 9
                    // selects the first message, and 10 selects the second.
                    if ((SB41.My.MyProject.Forms.Form1.dc2a < 10)) {
                        this.TextBox4.Text = "ストップがあまり使われていません。\r\nストップも混ぜて相手を崩すことを意識しましょう。";
                    }
                    else {
                        this.TextBox4.Text = "ストップもよく使えています。\r\n次からも、ストップと3球目を混ぜながら相手を崩しましょう。";
                    }
                }
            }
            // RadioButton3 is handled only with RadioButton6 and RadioButton7 here.
            if ((SB41.My.MyProject.Forms.Form1.RadioButton3.Checked == true)) {
                if ((SB41.My.MyProject.Forms.Form1.RadioButton6.Checked == true)) {
                    this.TextBox7.Text = ((((((((("あなたは3球目攻撃が、" + SB41.My.MyProject.Forms.Form1.san) 
                                    + ("回成功し、(全体の" + SB41.My.MyProject.Forms.Form1.pa1))) 
                                    + ("％)\r\nフォア前バック奥が" + SB41.My.MyProject.Forms.Form1.fo))) 
                                    + ("回成功しました。(全体の" + SB41.My.MyProject.Forms.Form1.pa2))) 
                                    + "％)"));
                    // ps1a is compared against 50 to pick the TextBox3 message.
                    if ((SB41.My.MyProject.Forms.Form1.ps1a < 50)) {
                        this.TextBox3.Text = "相手を前に寄せる→ミドルからフォアを攻める の戦略があまり使われていません。\r\n角度打ちは相手が変化" +
                            "をつけて返しにくいので戦いやすいです。さらにミドルを狙うといいでしょう。";
                    }
                    else {
                        this.TextBox3.Text = "相手を前に寄せる→ミドルからフォアを攻める の戦略をよく使えています。\r\n角度打ちは相手が変化をつけ" +
                            "て返しにくいので、こちらから攻撃を仕掛けていきましょう。";
                    }
                    // This is also a cut-off of 10. ps2a = 10 or above gives the second message.
                    if ((SB41.My.MyProject.Forms.Form1.ps2a < 10)) {
                        this.TextBox4.Text = "ミドルへの攻撃が多くないようです。\r\n定石であるミドルへの攻撃を増やしてみましょう。";
                    }
                    else {
                        this.TextBox4.Text = "ミドルへの攻撃がよくできています。\r\nバックハンドの攻撃球も混ぜて相手を崩しましょう。";
                    }
                }
            }
            // The last pairing, RadioButton3 with RadioButton7, writes only TextBox7 and TextBox3.
            if ((SB41.My.MyProject.Forms.Form1.RadioButton3.Checked == true)) {
                if ((SB41.My.MyProject.Forms.Form1.RadioButton7.Checked == true)) {
                    this.TextBox7.Text = ((((((((("あなたは3球目攻撃が、" + SB41.My.MyProject.Forms.Form1.san) 
                                    + ("回成功し、(全体の" + SB41.My.MyProject.Forms.Form1.pa1))) 
                                    + ("％)\r\nフォア前バック奥が" + SB41.My.MyProject.Forms.Form1.fo))) 
                                    + ("回成功しました。(全体の" + SB41.My.MyProject.Forms.Form1.pa2))) 
                                    + "％)"));
                    // pd1a below 50 selects the first message, and 50 or above selects the second.
                    // The second sentence in both messages is the same.
                    if ((SB41.My.MyProject.Forms.Form1.pd1a < 50)) {
                        this.TextBox3.Text = "フォアに大きく振ってからバックサイドをつぶす 戦略があまり使われていません。\r\nフォアをバックのス" +
                            "ピードの変化に気をつけて、左右に大きく振ることを意識しましょう。";
                    }
                    else {
                        this.TextBox3.Text = "フォアに大きく振ってからバックサイドをつぶす  戦略をよく使えています。\r\nフォアをバックのスピードの変化" +
                            "に気をつけて、左右に大きく振ることを意識しましょう。";
                    }
                }
            }
        }
    }
}
