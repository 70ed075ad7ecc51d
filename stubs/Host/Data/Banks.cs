// Stand-in for the host's bank accounts, backed by HostData's Banks table. A bank row also holds the
// bank's address fields and its EFT payment options.
namespace NORLETEC
{
    public class cBank : HostRecord
    {
        public cBank() : base("Banks", "BANKSID", typeof(EBANKSFields)) { }

        public HostRecord Address => new HostRecord(this, typeof(EADDRESSFields));

        // One set of payment options per bank, whatever the system and transaction type.
        public BankPaymentInfo PaymentInfobyTransactionType(int lSystem, int lTransactionType) => new BankPaymentInfo(new HostPaymentOptions(this));
    }

    public class cBankClass : cBank { }

    public class BankPaymentInfo
    {
        internal BankPaymentInfo(HostPaymentOptions options) { PaymentOption = options; }
        public HostPaymentOptions PaymentOption { get; }
    }

    public class cBanks : HostCollection<cBank>
    {
        public void Init(IBBSessionContext oSC) => Fill(HostData.Select("Banks", null), () => new cBank());
    }
}
