/*
 * Recomputes a circle's area on every edit of the radius box and shows it to one decimal; the exit
 * button ends the application. Each constructed form is first recorded in a static weak-reference
 * list, then its controls are built.
 */
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace WindowsApplication1
{
    [DesignerGenerated()]
    public partial class AreaForm : System.Windows.Forms.Form
    {
        private static List<WeakReference> __ENCList = new List<WeakReference>();
        [DebuggerNonUserCode()]
        public AreaForm()
        {
            __ENCAddToList(this);
            InitializeComponent();
        }

        [DebuggerNonUserCode()]
        private static void __ENCAddToList(object value)
        {
            lock (__ENCList)
            {
                // Only when the list is full, dead references are packed out and capacity shrunk
                // to the live count before adding.
                if (__ENCList.Count == __ENCList.Capacity)
                {
                    int newIndex = 0;
                    for (int i = 0; i < __ENCList.Count; i++)
                    {
                        if (__ENCList[i].IsAlive)
                        {
                            if (i != newIndex)
                                __ENCList[newIndex] = __ENCList[i];
                            newIndex += 1;
                        }
                    }

                    __ENCList.RemoveRange(newIndex, __ENCList.Count - newIndex);
                    __ENCList.Capacity = __ENCList.Count;
                }

                __ENCList.Add(new WeakReference(value));
            }
        }

        private void RadiusText_TextChanged(object sender, EventArgs e)
        {
            float area;
            float radius;
            // Val reads the leading number, so empty or non-numeric text gives 0 and shows "0.0".
            radius = (float)Conversion.Val(RadiusText.Text);
            // Example: radius 2 gives 3.1415 * 4 = 12.566, displayed as "12.6".
            area = (float)(3.1415 * Math.Pow(radius, 2));
            DisplayLabel.Text = Strings.Format(area, "0.0");
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            ProjectData.EndApp();
        }
    }
}
