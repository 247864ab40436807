//Esta clase se usa para completar automaticamente el combobox sin tener que desplegarlo

using System.Windows.Forms;

namespace ComboboxAutoComplete
{
    /// <summary>
    /// Fills the text box with the first item that starts with what the user typed, without opening
    /// the list. The part it adds is selected, so further typing overwrites it.
    /// </summary>
    public class AutoCompletarComboBox : ComboBox
    {
        private bool _AutoComplete;

        public AutoCompletarComboBox()
        {
            _AutoComplete = true;
        }

        protected override void OnKeyDown(KeyEventArgs e)
        {
            // Delete and Backspace turn completion off, so erased text is not filled back in.
            _AutoComplete = e.KeyCode != Keys.Delete && e.KeyCode != Keys.Back;

            base.OnKeyDown(e);
        }

        protected override void OnTextChanged(System.EventArgs e)
        {
            if (_AutoComplete)
            {
                string text = this.Text;
                int index = this.FindString(text);
                if (index >= 0)
                {
                    // Setting SelectedIndex changes Text and calls this method again. The flag
                    // stops that call from completing a second time.
                    _AutoComplete = false;
                    this.SelectedIndex = index;

                    _AutoComplete = true;
                    // Selects from the end of the typed text. For example, if the user types "ma"
                    // and the match is "manzana", then "nzana" is selected.
                    this.Select(text.Length, this.Text.Length);
                }
            }
            base.OnTextChanged(e);
        }
    }
}
