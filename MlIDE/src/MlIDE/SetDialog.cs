/*
 * Copies every setting into openingValues when the dialog is built, before the property grid can
 * change them. OK saves through EditorFooty.SaveSettings and closes with DialogResult OK. Any
 * other close writes each copied value back into Settings.Default without saving.
 */
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Drawing;
using System.Windows.Forms;
using MlIDE.Properties;

namespace MlIDE
{
    /// <summary>
    /// Editor colour and font settings in a PropertyGridMarge. OK saves them; Cancel puts back the values they had
    /// when the dialog opened.
    /// </summary>
    public class SetDialog : Form
    {
        private readonly Dictionary<string, object> openingValues = new Dictionary<string, object>();

        public SetDialog()
        {
            InitializeComponent();
            foreach (SettingsProperty property in Settings.Default.Properties)
            {
                openingValues[property.Name] = Settings.Default[property.Name];
            }
        }

        private void OK_Button_Click(object sender, EventArgs e)
        {
            EditorFooty.SaveSettings();
            DialogResult = DialogResult.OK;
            Close();
        }

        private void SetDialog_FormClosed(object sender, FormClosedEventArgs e)
        {
            // Cancel, Escape through CancelButton and the title-bar close all leave DialogResult
            // other than OK, so each of them restores the opening values.
            if (DialogResult == DialogResult.OK) return;
            foreach (KeyValuePair<string, object> value in openingValues)
            {
                Settings.Default[value.Key] = value.Value;
            }
        }

        private PropertyGridMarge propertyGridMarge1;
        private Button OK_Button;
        private Button Cancel_Button;

        private void InitializeComponent()
        {
            propertyGridMarge1 = new PropertyGridMarge();
            OK_Button = new Button();
            Cancel_Button = new Button();
            SuspendLayout();
            // 
            // propertyGridMarge1
            // 
            propertyGridMarge1.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            propertyGridMarge1.Location = new Point(12, 12);
            propertyGridMarge1.Name = "propertyGridMarge1";
            propertyGridMarge1.Size = new Size(360, 380);
            propertyGridMarge1.TabIndex = 0;
            // 
            // OK_Button
            // 
            OK_Button.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
            OK_Button.Location = new Point(216, 402);
            OK_Button.Name = "OK_Button";
            OK_Button.Size = new Size(75, 23);
            OK_Button.TabIndex = 1;
            OK_Button.Text = "OK";
            OK_Button.Click += new EventHandler(OK_Button_Click);
            // 
            // Cancel_Button
            // 
            Cancel_Button.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
            Cancel_Button.DialogResult = DialogResult.Cancel;
            Cancel_Button.Location = new Point(297, 402);
            Cancel_Button.Name = "Cancel_Button";
            Cancel_Button.Size = new Size(75, 23);
            Cancel_Button.TabIndex = 2;
            Cancel_Button.Text = "キャンセル";
            // 
            // SetDialog
            // 
            AcceptButton = OK_Button;
            CancelButton = Cancel_Button;
            AutoScaleDimensions = new SizeF(6F, 12F);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(384, 437);
            Controls.Add(propertyGridMarge1);
            Controls.Add(OK_Button);
            Controls.Add(Cancel_Button);
            MinimizeBox = false;
            Name = "SetDialog";
            ShowInTaskbar = false;
            StartPosition = FormStartPosition.CenterParent;
            Text = "エディタの設定";
            FormClosed += new FormClosedEventHandler(SetDialog_FormClosed);
            ResumeLayout(false);
        }
    }
}
