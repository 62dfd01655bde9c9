// Stand-in for the measuring application that runs part programs, a host program that is not here
// and is not rebuilt: it implements the library's interfaces and raises the part-program events
// with the values a caller gives, so that a caller's code runs.
namespace HostStandIn
{
    using System.Collections.Generic;
    using PCDLRN;

    public class MessageBox : IPCDMessageBox
    {
        private readonly List<ENUM_BUTTON_TYPE> buttons;

        public MessageBox(params ENUM_BUTTON_TYPE[] buttons) { this.buttons = new List<ENUM_BUTTON_TYPE>(buttons); }

        public bool HasButton(ENUM_BUTTON_TYPE ButtonType) => buttons.Contains(ButtonType);

        public ENUM_PRESS_BUTTON_RESULTS PressButton(ENUM_BUTTON_TYPE ButtonType) =>
            HasButton(ButtonType) ? ENUM_PRESS_BUTTON_RESULTS.Pressed : ENUM_PRESS_BUTTON_RESULTS.NotFound;

        public ENUM_PRESS_BUTTON_RESULTS PressShutDownButton() => ENUM_PRESS_BUTTON_RESULTS.Pressed;

        public bool BringToZPosition(BringToZPositionMode zPositionMode) => true;
    }

    public class NumberedPage : Page
    {
        public NumberedPage(int number) { Number = number; }

        public int Number { get; }

        public override string ToString() => "page " + Number;
    }

    /// <summary>Holds pages numbered from 1.</summary>
    public class Pages : IPages
    {
        private readonly List<Page> pages = new List<Page>();

        public Pages(int count)
        {
            for (int number = 1; number <= count; number++) pages.Add(new NumberedPage(number));
        }

        public Page Item(int Num) => pages[Num - 1];

        public Page _Item(int Num) => Item(Num);
    }

    public class OptimizePath : IOptimizePath
    {
        public bool CreateOptimizePath() => true;
    }

    public class PartProgram
    {
        public event IPartProgramEvents_OnReadCncVarEventHandler OnReadCncVar;
        public event IPartProgramEvents_OnWriteCncVarEventHandler OnWriteCncVar;
        public event IPartProgramEvents_OnToolOffsetEventHandler OnToolOffset;
        public event IPartProgramEvents_OnWorkOffsetEventHandler OnWorkOffset;

        /// <summary>Raises OnReadCncVar and returns the value the handler handed back.</summary>
        public double ReadCncVar(int index)
        {
            double pval = 0;
            OnReadCncVar?.Invoke(index, out pval);
            return pval;
        }

        public void WriteCncVar(int index, double val) => OnWriteCncVar?.Invoke(index, val);

        public void ToolOffset(double dd, double dl, string file, string progname, string toolNumber) =>
            OnToolOffset?.Invoke(dd, dl, file, progname, toolNumber);

        public void WorkOffset(double dX, double dY, double dZ, double rx, double ry, double rz, string file, string progname, string gcode) =>
            OnWorkOffset?.Invoke(dX, dY, dZ, rx, ry, rz, file, progname, gcode);
    }
}
