/*
 * Validates the arguments, splits each row argument on commas into a fixed-width grid, saves it
 * with the ArraySaver method for that width, then loads it back with the matching ArrayLoader
 * method and prints the rows. The saver's file name after saving is handed to the loader, and both
 * share the same dialog setting.
 */
using System;
using ArrayHandler;

namespace ArrayHandlerExample
{
    // Saves rows of comma-separated cells with ArraySaver, loads the file back with ArrayLoader
    // and prints each row. With "-" as the file name, the Save and Open dialogs pick the file.
    static class Program
    {
        [STAThread]
        static int Main(string[] args)
        {
            int columns;
            // Widths above 5 are refused because the saver and loader offer methods only for 1 to
            // 5 columns; a bad or missing width returns exit code 1.
            if (args.Length < 2 || !int.TryParse(args[1], out columns) || columns < 1 || columns > 5)
            {
                Console.Error.WriteLine("usage: ArrayHandlerExample <file or -> <columns 1-5> [row ...]   (a row is cells separated by commas)");
                return 1;
            }
            bool withoutDialog = args[0] != "-";

            // There is one grid row per argument after the first two, so with no row arguments the
            // grid has zero rows. A row with fewer parts leaves its last cells null: with 3
            // columns, "a,b" fills columns 0 and 1 and leaves column 2 null. Parts beyond the
            // width are dropped.
            string[,] cells = new string[args.Length - 2, columns];
            for (int row = 0; row < cells.GetLength(0); row++)
            {
                string[] parts = args[row + 2].Split(',');
                for (int column = 0; column < columns && column < parts.Length; column++)
                    cells[row, column] = parts[column];
            }

            var saver = new ArraySaver { SaveWithoutDialogbox = withoutDialog, FileName = withoutDialog ? args[0] : "" };
            switch (columns)
            {
                case 1:
                    // One column goes through the 1d saver, so column 0 is copied into a plain
                    // array.
                    saver.the1dOutputArray = new string[cells.GetLength(0)];
                    for (int row = 0; row < cells.GetLength(0); row++)
                        saver.the1dOutputArray[row] = cells[row, 0];
                    saver.Save1dArrayToFile();
                    break;
                case 2: saver.the2dOutputArray = cells; saver.Save2dArrayToFile(); break;
                case 3: saver.the3dOutputArray = cells; saver.Save3dArrayToFile(); break;
                case 4: saver.the4dOutputArray = cells; saver.Save4dArrayToFile(); break;
                case 5: saver.the5dOutputArray = cells; saver.Save5dArrayToFile(); break;
            }
            Console.WriteLine("saved: " + saver.FileName);

            var loader = new ArrayLoader { LoadWithoutDialogbox = withoutDialog, FileName = saver.FileName };
            string[,] loaded;
            // The default branch serves width 5 and also leaves "loaded" definitely assigned for
            // the compiler.
            switch (columns)
            {
                case 1:
                    loader.Load1dArray();
                    // The 1d result is wrapped as an n×1 grid so the printing loop below serves
                    // every width.
                    loaded = new string[loader.the1dArray.Length, 1];
                    for (int row = 0; row < loader.the1dArray.Length; row++)
                        loaded[row, 0] = loader.the1dArray[row];
                    break;
                case 2: loader.Load2dArray(); loaded = loader.the2dArray; break;
                case 3: loader.Load3dArray(); loaded = loader.the3dArray; break;
                case 4: loader.Load4dArray(); loaded = loader.the4dArray; break;
                default: loader.Load5dArray(); loaded = loader.the5dArray; break;
            }
            Console.WriteLine("loaded: " + loader.FileName);

            for (int row = 0; row < loaded.GetLength(0); row++)
            {
                string[] line = new string[loaded.GetLength(1)];
                for (int column = 0; column < line.Length; column++)
                    line[column] = loaded[row, column];
                // string.Join writes a null cell as an empty string, so unfilled cells print as
                // nothing between commas.
                Console.WriteLine(string.Join(",", line));
            }
            return 0;
        }
    }
}
