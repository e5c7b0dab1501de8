namespace SystemFrameworkCS {
    public class Constants {
        /// <summary>
        /// The kinds of input CheckValidCharacters filters keys for. 0 is none of them, so it takes
        /// the free-text pattern.
        /// </summary>
        public enum DATA_TYPE {
            DT_NUMERIC = 1,
            DT_DOUBLE_NUMERIC,
            DT_STRING,
            DT_DATE,
            DT_TIME,
            DT_PHONE,
            DT_EMAIL,
            DT_CHARACTER_ONLY
        }
    }
}
