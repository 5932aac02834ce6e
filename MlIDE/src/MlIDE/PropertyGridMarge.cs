/*
 * A user control that fills itself with a property grid, hides the grid's help pane, and lets the
 * user edit the application's settings object.
 */
#region

using System;
using System.Windows.Forms;
using MlIDE.Properties;

#endregion

namespace MlIDE
{
    public class PropertyGridMarge : UserControl
    {
        private System.ComponentModel.IContainer components;
        private PropertyGrid propertyGrid1;

        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent()
        {
            propertyGrid1 = new System.Windows.Forms.PropertyGrid();
            SuspendLayout();
            // 
            // propertyGrid1
            // 
            propertyGrid1.Dock = System.Windows.Forms.DockStyle.Fill;
            propertyGrid1.HelpVisible = false;
            propertyGrid1.Location = new System.Drawing.Point(0, 0);
            propertyGrid1.Name = "propertyGrid1";
            propertyGrid1.Size = new System.Drawing.Size(150, 150);
            propertyGrid1.TabIndex = 0;
            // 
            // PropertyGridMarge
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6F, 12F);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            Controls.Add(propertyGrid1);
            Name = "PropertyGridMarge";
            Load += new System.EventHandler(PropertyGridMarge_Load);
            ResumeLayout(false);
        }

        public PropertyGridMarge()
        {
            InitializeComponent();
        }

        private void PropertyGridMarge_Load(object sender, EventArgs e)
        {
            // The grid edits the properties of the shared default settings instance in place, and
            // binding happens only once the control loads.
            propertyGrid1.SelectedObject = Settings.Default;
        }
    }
}
