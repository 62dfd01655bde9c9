/*
 * Runs the PCDLRN interfaces on HostStandIn objects and prints each result. The part-program
 * handlers are attached before any raising call, so every event has a subscriber when it fires.
 */
using System;
using PCDLRN;

// Calls each member of the library's interfaces on the host stand-in's objects and prints the results.
class Program
{
    static void Main()
    {
        // The box holds only Ok and Cancel, so HasButton(Yes) prints False and PressButton(Yes)
        // prints NotFound, while PressButton(Cancel) prints Pressed.
        IPCDMessageBox box = new HostStandIn.MessageBox(ENUM_BUTTON_TYPE.Ok, ENUM_BUTTON_TYPE.Cancel);
        Console.WriteLine("HasButton(Ok): " + box.HasButton(ENUM_BUTTON_TYPE.Ok));
        Console.WriteLine("HasButton(Yes): " + box.HasButton(ENUM_BUTTON_TYPE.Yes));
        Console.WriteLine("PressButton(Cancel): " + box.PressButton(ENUM_BUTTON_TYPE.Cancel));
        Console.WriteLine("PressButton(Yes): " + box.PressButton(ENUM_BUTTON_TYPE.Yes));
        // PressShutDownButton returns Pressed whatever buttons exist, and BringToZPosition always
        // returns true.
        Console.WriteLine("PressShutDownButton: " + box.PressShutDownButton());
        Console.WriteLine("BringToZPosition(Top): " + box.BringToZPosition(BringToZPositionMode.Top));

        // Item(Num) reads list index Num - 1, so only 1 and 2 are valid here, and 0 or 3 would
        // throw ArgumentOutOfRangeException.
        IPages pages = new HostStandIn.Pages(2);
        Console.WriteLine("Item(1): " + pages.Item(1) + ", _Item(2): " + pages._Item(2));

        IOptimizePath path = new HostStandIn.OptimizePath();
        Console.WriteLine("CreateOptimizePath: " + path.CreateOptimizePath());

        var program = new HostStandIn.PartProgram();
        // ReadCncVar returns the out value this handler sets, so ReadCncVar(4) prints 4 * 1.5 = 6;
        // with no handler it would return 0.
        program.OnReadCncVar += (int index, out double pval) => { pval = index * 1.5; Console.WriteLine("OnReadCncVar: index " + index); };
        program.OnWriteCncVar += (index, val) => Console.WriteLine("OnWriteCncVar: index " + index + ", val " + val);
        program.OnToolOffset += (dd, dl, file, progname, toolNumber) =>
            Console.WriteLine("OnToolOffset: dd " + dd + ", dl " + dl + ", " + file + ", " + progname + ", tool " + toolNumber);
        program.OnWorkOffset += (dX, dY, dZ, rx, ry, rz, file, progname, gcode) =>
            Console.WriteLine("OnWorkOffset: " + dX + " " + dY + " " + dZ + " " + rx + " " + ry + " " + rz + ", " + file + ", " + progname + ", " + gcode);
        Console.WriteLine("ReadCncVar(4) handed back: " + program.ReadCncVar(4));
        program.WriteCncVar(5, 2.25);
        program.ToolOffset(0.1, 0.2, "part.prg", "Part", "T3");
        program.WorkOffset(1, 2, 3, 0, 0, 90, "part.prg", "Part", "G54");
    }
}
