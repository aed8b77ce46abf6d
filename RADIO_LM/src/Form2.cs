/*
 * Defines a small window with one button and one label, which InitializeComponent lays out when
 * the form is constructed. Each control sits behind a property, and the Button1 setter moves the
 * click handler from the old button to the new one, so Button1_Click follows whichever button is
 * assigned. Dispose releases the component container before the base form cleans up.
 */
using System;
using System.Runtime.CompilerServices;

namespace RADIO_LM
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public class Form2 : System.Windows.Forms.Form
    {

        [System.Diagnostics.DebuggerNonUserCode()]
        public Form2() 
        {
            // This must run first, because it creates both controls through their property
            // setters, and that is where Button1 gets its click handler.
            InitializeComponent();
        }

        // Form overrides dispose to clean up the component list.
        [System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try {
                // The components field may still be null here, and this check keeps Dispose from
                // throwing a NullReferenceException.
                if ((disposing && (components != null))) {
                    components.Dispose();
                }
            }
            finally {
                base.Dispose(disposing);
            }
        }

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent() {
            this.Button1 = new System.Windows.Forms.Button();
            this.Label1 = new System.Windows.Forms.Label();
            this.SuspendLayout();
            // 
            // Button1
            // 
            this.Button1.Location = new System.Drawing.Point(22, 217);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(129, 23);
            this.Button1.TabIndex = 0;
            this.Button1.Text = "Proveri ažuriranja...";
            this.Button1.UseVisualStyleBackColor = true;
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(74, 135);
            this.Label1.Name = "Label1";
            this.Label1.Size = new System.Drawing.Size(39, 13);
            this.Label1.TabIndex = 1;
            this.Label1.Text = "Label1";
            // 
            // Form2
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6.0F, 13.0F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(284, 262);
            this.Controls.Add(this.Label1);
            this.Controls.Add(this.Button1);
            this.Name = "Form2";
            this.Text = "Form2";
            this.ResumeLayout(false);
            this.PerformLayout();

        }
        private System.ComponentModel.IContainer components;

        [AccessedThroughProperty("Button1")]
        private System.Windows.Forms.Button _Button1;

        internal virtual System.Windows.Forms.Button Button1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return _Button1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.Synchronized)]
            set {
                // One delegate serves both removal and addition. Delegates to the same method and
                // target compare equal, so the -= removes the subscription made by the earlier
                // assignment.
                System.EventHandler EventHandler = new System.EventHandler(Button1_Click);
                if ((_Button1 != null)) {
                    _Button1.Click -= EventHandler;
                }
                _Button1 = value;
                if ((_Button1 != null)) {
                    _Button1.Click += EventHandler;
                }
            }
        }
        [AccessedThroughProperty("Label1")]
        private System.Windows.Forms.Label _Label1;

        internal virtual System.Windows.Forms.Label Label1
        {
            [System.Diagnostics.DebuggerNonUserCode()]
            get {
                return _Label1;
            }
            [System.Diagnostics.DebuggerNonUserCode()]
            [System.Runtime.CompilerServices.MethodImpl(MethodImplOptions.Synchronized)]
            set {
                _Label1 = value;
            }
        }

        private void Button1_Click(object sender, System.EventArgs e)
        {

        }
    }
}
