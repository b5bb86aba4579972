// Stand-in for the Infragistics Windows Forms controls: the explorer bar's item event arguments (the program keeps
// a handler for them).
using System;

namespace Infragistics.Win.UltraWinExplorerBar
{
    public class UltraExplorerBarItem
    {
        public UltraExplorerBarItem(string key) { Key = key; }
        public string Key { get; private set; }
    }

    public class ItemEventArgs : EventArgs
    {
        public ItemEventArgs(UltraExplorerBarItem item) { Item = item; }
        public UltraExplorerBarItem Item { get; private set; }
    }
}
