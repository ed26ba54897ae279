/*
 * Writes a caller-filled string array to a text file, one row per line, with the columns of the
 * two-dimensional arrays joined by Separator. Each Save method first settles the target path,
 * through a Save dialog unless SaveWithoutDialogbox is set. It then writes the matching output
 * array and resets that array to a single empty row. FileName, Filter and InitialDirectory seed
 * the dialog, and FileName keeps the chosen path, so a later save opens at the same file. With the
 * default tab separator, the output has the layout that ArrayLoader splits back into rows and
 * columns.
 */
using System;
using System.Windows.Forms;
using System.IO;
using Microsoft.VisualBasic;

namespace ArrayHandler
{
    /// <summary>
    /// Holds five output buffers that callers replace with their own data before calling the
    /// matching Save method; each method fixes only how many columns it reads.
    /// </summary>
    public class ArraySaver
    {
        /// <summary>
        /// Written element by element, one line each; a null element becomes an empty line.
        /// </summary>
        public string[] the1dOutputArray;
        /// <summary>
        /// Only columns 0 and 1 of each row are written, so any extra columns in a wider array are
        /// not saved.
        /// </summary>
        public string[,] the2dOutputArray;
        public string[,] the3dOutputArray;
        public string[,] the4dOutputArray;
        public string[,] the5dOutputArray;

        /// <summary>
        /// Placed between the cells of a row and defaults to a tab. A cell that contains this text
        /// or a line break will not split back into the same columns on load.
        /// </summary>
        public string Separator;

        private bool SaveUdenDialogbox;

        private string FilNavn;
        private string ExtFilter;
        private string Startbibliotek;

        // KONSTRUKTØR til INIT
        public ArraySaver()
        {
            // Each buffer starts with one row, so a Save called before any data is assigned still
            // writes one empty line instead of failing.
            the1dOutputArray = new string[1];
            the2dOutputArray = new string[1, 2];
            the3dOutputArray = new string[1, 3];
            the4dOutputArray = new string[1, 4];
            the5dOutputArray = new string[1, 5];
            Separator = "\t";
            SaveUdenDialogbox = false;
        }

        /// <summary>
        /// Forces a garbage collection. Dialogs and writers live only inside each Save call, so no
        /// file stays open between calls.
        /// </summary>
        public void Dispose()
        {
            // Garbage Collector-opdatering
            GC.Collect();
        }

        // **************
        // 1D-arrayet *** 
        // **************
        public void Save1dArrayToFile()
        {
            // The dialog is created even when it is not shown, and disposed after the if block.
            using (SaveFileDialog SaveFileDialogs = new SaveFileDialog())
            if (!SaveWithoutDialogbox)
            {
                SaveFileDialogs.InitialDirectory = this.InitialDirectory;
                SaveFileDialogs.Filter = this.Filter;
                SaveFileDialogs.FileName = this.FileName;
                // Cancelling or closing the dialog leaves FileName unchanged and writes nothing.
                if (SaveFileDialogs.ShowDialog() == DialogResult.OK)
                {
                    this.FileName = SaveFileDialogs.FileName;
                }
                else
                {
                    Cursor.Current = Cursors.Default;
                    return;
                }
            }

            // Strings.Len returns 0 for both null and empty, so an unset FileName with the dialog
            // skipped writes nothing and keeps the array.
            if (Strings.Len(this.FileName) > 0)
            {
                Cursor.Current = Cursors.WaitCursor;

                // Skriv til FilNavn
                var writer = new StreamWriter(this.FileName);

                // The StreamWriter creates or overwrites the file, and the using block flushes and
                // closes it once the loop ends, before the buffer is reset.
                using (writer)
                for (int i = 0; i <= the1dOutputArray.GetUpperBound(0); i++)
                {
                    writer.WriteLine(the1dOutputArray[i]);
                }
				
                // Resetting discards the saved data, so the caller must assign the array again
                // before the next save; otherwise that save writes one empty line.
                this.the1dOutputArray = new string[1];
            }

            Cursor.Current = Cursors.Default;
        }

        // ***************
        // 2D-arrayet *** 
        // ***************
        public void Save2dArrayToFile()
        {
            using (SaveFileDialog SaveFileDialogs = new SaveFileDialog())
            if (!SaveWithoutDialogbox)
            {
                SaveFileDialogs.InitialDirectory = this.InitialDirectory;
                SaveFileDialogs.Filter = this.Filter;
                SaveFileDialogs.FileName = this.FileName;
                if (SaveFileDialogs.ShowDialog() == DialogResult.OK)
                {
                    this.FileName = SaveFileDialogs.FileName;
                }
                else
                {
                    Cursor.Current = Cursors.Default;
                    return;
                }
            }

            if (Strings.Len(this.FileName) > 0)
            {
                Cursor.Current = Cursors.WaitCursor;

                // Skriv til FilNavn
                var writer = new StreamWriter(this.FileName);

                // GetUpperBound(0) is the last row index, so the <= bound covers every row: three
                // rows give i = 0, 1, 2.
                using (writer)
                for (int i = 0; i <= the2dOutputArray.GetUpperBound(0); i++)
                {
                    // Example: row {"a","b"} with the tab separator writes "a<tab>b". A null cell
                    // concatenates as empty, so {null,"b"} writes "<tab>b".
                    writer.WriteLine(the2dOutputArray[i, 0] + Separator + the2dOutputArray[i, 1]);
                }
				
                this.the2dOutputArray = new string[1, 2];
            }

            Cursor.Current = Cursors.Default;
        }

        // ***************
        // 3D-arrayet *** 
        // ***************
        public void Save3dArrayToFile()
        {
            using (SaveFileDialog SaveFileDialogs = new SaveFileDialog())
            if (!SaveWithoutDialogbox)
            {
                SaveFileDialogs.InitialDirectory = this.InitialDirectory;
                SaveFileDialogs.Filter = this.Filter;
                SaveFileDialogs.FileName = this.FileName;
                if (SaveFileDialogs.ShowDialog() == DialogResult.OK)
                {
                    this.FileName = SaveFileDialogs.FileName;
                }
                else
                {
                    return;
                }
            }

            if (Strings.Len(this.FileName) > 0)
            {
                Cursor.Current = Cursors.WaitCursor;

                // Skriv til FilNavn
                var writer = new StreamWriter(this.FileName);

                using (writer)
                for (int i = 0; i <= the3dOutputArray.GetUpperBound(0); i++)
                {
                    // Three cells are joined by two separators; {"x","","z"} writes
                    // "x<tab><tab>z", which keeps the empty middle column in place.
                    writer.WriteLine(the3dOutputArray[i, 0] + Separator + the3dOutputArray[i, 1] + Separator + the3dOutputArray[i, 2]);
                }
                
				this.the3dOutputArray = new string[1, 3];
            }
            Cursor.Current = Cursors.Default;
        }

        // ***************
        // 4D-arrayet *** 
        // ***************
        public void Save4dArrayToFile()
        {
            using (SaveFileDialog SaveFileDialogs = new SaveFileDialog())
            if (!SaveWithoutDialogbox)
            {
                SaveFileDialogs.InitialDirectory = this.InitialDirectory;
                SaveFileDialogs.Filter = this.Filter;
                SaveFileDialogs.FileName = this.FileName;
                if (SaveFileDialogs.ShowDialog() == DialogResult.OK)
                {
                    this.FileName = SaveFileDialogs.FileName;
                }
                else
                {
                    return;
                }
            }

            // FilNavn is the field behind FileName, so this reads the same path the dialog just
            // stored.
            if (Strings.Len(this.FilNavn) > 0)
            {
                Cursor.Current = Cursors.WaitCursor;

                // Skriv til FilNavn
                var writer = new StreamWriter(this.FilNavn);

                using (writer)
                for (int i = 0; i <= the4dOutputArray.GetUpperBound(0); i++)
                {
                    writer.WriteLine(the4dOutputArray[i, 0] + Separator + the4dOutputArray[i, 1] + Separator + the4dOutputArray[i, 2] + Separator + the4dOutputArray[i, 3]);
                }
				
                this.the4dOutputArray = new string[1, 4];
            }
            Cursor.Current = Cursors.Default;
        }

        // ***************
        // 5D-arrayet *** 
        // ***************
        public void Save5dArrayToFile()
        {
            using (SaveFileDialog SaveFileDialogs = new SaveFileDialog())
            if (!SaveWithoutDialogbox)
            {
                SaveFileDialogs.InitialDirectory = this.InitialDirectory;
                SaveFileDialogs.Filter = this.Filter;
                SaveFileDialogs.FileName = this.FileName;
                if (SaveFileDialogs.ShowDialog() == DialogResult.OK)
                {
                    this.FileName = SaveFileDialogs.FileName;
                }
                else
                {
                    return;
                }
            }

            if (Strings.Len(this.FileName) > 0)
            {
                Cursor.Current = Cursors.WaitCursor;

                // Skriv til FilNavn
                var writer = new StreamWriter(this.FileName);

                using (writer)
                for (int i = 0; i <= the5dOutputArray.GetUpperBound(0); i++)
                {
                    // Every line gets four separators whatever the cell contents, so five columns
                    // load back unless a cell itself contains the separator.
                    writer.WriteLine(the5dOutputArray[i, 0] + Separator + the5dOutputArray[i, 1] + Separator + the5dOutputArray[i, 2] + Separator + the5dOutputArray[i, 3] + Separator + the5dOutputArray[i, 4]);
                }
				
                this.the5dOutputArray = new string[1, 5];
            }
            Cursor.Current = Cursors.Default;
        }

        /// <summary>
        /// When true, every Save method writes straight to FileName without asking, so FileName
        /// must already be set.
        /// </summary>
        public bool SaveWithoutDialogbox
        {
            // Save filen UDEN at vise SAVE FILE DIALOG
            get { return SaveUdenDialogbox; }
            set { SaveUdenDialogbox = value; }
        }

        // Placering gemmes og læses, hvis man gerne vil åbne op til en nøjagtig fil
        public string FileName
        {
            // Placering og filnavn
            get { return FilNavn; }
            // Set by the caller, and overwritten by the path the user picks in the dialog.
            set { FilNavn = value; }
        }

        public string Filter
        {
            // Filtrerer filtyperne
            get { return ExtFilter; }
            // Passed unchanged to the dialog's Filter, so it must follow the SaveFileDialog
            // filter-string format, or assigning it to the dialog throws.
            set { ExtFilter = value; }
        }

        public string InitialDirectory
        {
            // Mappen der skal åbnes i til at starte med
            get { return Startbibliotek; }
            // Used only as the dialog's start folder; it does not affect where a save without the
            // dialog writes.
            set { Startbibliotek = value; }
        }
    }
}
