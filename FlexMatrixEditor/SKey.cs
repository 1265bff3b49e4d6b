namespace FlexMatrixEditor
{
    /// <summary>
    /// Kind of a 16-bit key value. Bit 15 marks a key whose meaning changes with Fn.
    /// </summary>
    enum SKeyType
    {
        Normal,
        FnImpacted
    }

    /// <summary>
    /// A named 16-bit key value. Two keys are equal when their values are, so list look-ups
    /// find a key whatever its name.
    /// </summary>
    class SKey
    {
        public string Name;
        public int Value;

        public SKey(string name, int value)
        {
            Name = name;
            Value = value;
        }

        public SKey(SKey key) : this(key.Name, key.Value)
        {
        }

        public SKeyType KeyType
        {
            get { return (Value & 0x8000) != 0 ? SKeyType.FnImpacted : SKeyType.Normal; }
        }

        public override bool Equals(object obj)
        {
            return obj is SKey && ((SKey)obj).Value == Value;
        }

        public override int GetHashCode()
        {
            return Value;
        }
    }
}
