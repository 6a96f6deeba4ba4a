using System;

namespace XC_Class
{
    public partial class XCommNet
    {
        private void XCommNet_Load(object sender, EventArgs e)
        {
        }

        // Each command goes to the XC_NET control member of the same name, with the values passed.

        public bool OH(short Address, short Ind, short Srv, string Value, string Code)
        {
            return AxXComm1.OH(Address, ref Ind, ref Srv, ref Value, ref Code);
        }

        public bool DOH(short Address, short Ind, short Srv, string Value, string Code)
        {
            return AxXComm1.DOH(Address, ref Ind, ref Srv, ref Value, ref Code);
        }

        public void CommandScene(string Value, short Ind, short Srv, string Pwr)
        {
            AxXComm1.CommandScene(Value, ref Ind, ref Srv, ref Pwr);
        }

        public void StartServer()
        {
            AxXComm1.StartServer();
        }

        public void StartWorkstation()
        {
            AxXComm1.StartWorkstation();
        }

        // Value "*" reads NameValue and returns it; any other value writes it.
        public string XML(string Registry, string Root, string Key, string Section, string NameValue, string Value)
        {
            return AxXComm1.XML(Registry, ref Root, ref Key, ref Section, ref NameValue, ref Value);
        }

        public void HP_SetOnOff(short Master, short Node, short OnOff, short Ind, short Srv, string Pwr)
        {
            AxXComm1.HP_SetOnOff(Master, ref Node, ref OnOff, ref Ind, ref Srv, ref Pwr);
        }

        // The control's member is ReadLogCard.
        public void Read_LogCard(int VAddress, int Srv)
        {
            AxXComm1.ReadLogCard(VAddress, ref Srv);
        }
    }
}
