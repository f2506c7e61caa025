/*
 * Paints forms and user controls, and some kinds of their child controls, with a light grey
 * background of RGB 224,224,224. It also offers a handler that selects all of a TextBox's text.
 * Calling ChangeFormColors and ChangeControlColors on the same container makes its labels, check
 * boxes, panels, picture boxes and radio buttons match its background.
 */
using System;
using System.Drawing;
using System.Windows.Forms;
using LanraNix.Utilities.View.WinForms;

namespace LanraNix.Utilities.View.WinForms
{
    public static class Style
    {
        public static void ChangeFormColors(UserControl uc)
        {
            uc.BackColor = Color.FromArgb(224, 224, 224);
        }

        public static void ChangeFormColors(Form someForm)
        {
            someForm.BackColor = Color.FromArgb(224, 224, 224);
        }

        public static void ChangeControlColors(ref UserControl uc)
        {
            // Only direct children are visited, so controls nested inside a Panel keep their own
            // colour.
            foreach (Control c in uc.Controls)
            {
                // The non-short-circuit '|' evaluates all five type tests but gives the same
                // result as '||'.
                if ((c is System.Windows.Forms.Label | 
                     c is CheckBox | 
                     c is Panel | 
                     c is PictureBox | 
                     c is RadioButton) == true)
                {
                    c.BackColor = Color.FromArgb(224, 224, 224);
                }
            }
        }

        public static void ChangeControlColors(ref Form fm)
        {
            foreach (Control c in fm.Controls)
            {
                if ((c is System.Windows.Forms.Label |
                     c is CheckBox |
                     c is Panel |
                     c is PictureBox |
                     c is RadioButton) == true)
                {
                    c.BackColor = Color.FromArgb(224, 224, 224);
                }
            }
        }

        /// <summary>
        /// Has the EventHandler signature so it can be attached to TextBox events. A sender that is
        /// not a TextBox makes the cast throw.
        /// </summary>
        public static void HighlightText(object sender, EventArgs e)
        {
            TextBox tb = (TextBox)sender;
            if (tb.Text.Length != 0)
            {
                tb.SelectionStart = 0;
                tb.SelectionLength = tb.Text.Length;
            }
        }

    }

}
