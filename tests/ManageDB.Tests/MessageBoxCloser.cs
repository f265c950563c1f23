using System;
using System.Collections;
using System.Collections.Generic;
using System.Reflection;
using System.Windows.Forms;

namespace ManageDB.Tests
{
    // Closes the modal message boxes the form shows, from a timer that ticks inside their modal
    // loop, and keeps each one's caption and text. Under Mono a message box is a form of type
    // MessageBoxForm that is listed in Application.OpenForms.
    internal sealed class MessageBoxCloser : IDisposable
    {
        internal readonly List<KeyValuePair<string, string>> Seen = new List<KeyValuePair<string, string>>();
        private readonly Timer timer = new Timer();

        internal MessageBoxCloser()
        {
            timer.Interval = 50;
            timer.Tick += Tick;
            timer.Start();
        }

        private void Tick(object sender, EventArgs e)
        {
            Form[] forms = new Form[Application.OpenForms.Count];
            ((ICollection)Application.OpenForms).CopyTo(forms, 0);
            foreach (Form form in forms)
            {
                if (form.GetType().Name != "MessageBoxForm")
                {
                    continue;
                }
                FieldInfo text = form.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic);
                Seen.Add(new KeyValuePair<string, string>(form.Text, text == null ? null : (string)text.GetValue(form)));
                form.Close();
            }
        }

        public void Dispose()
        {
            timer.Stop();
            timer.Dispose();
        }
    }
}
