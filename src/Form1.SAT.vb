' Runs one round of a vocabulary quiz on the form. RePromptSAT draws five indices, shows the
' meanings at those indices on Label1 through Label5, and shows on Label6 the word that belongs to
' one of them. The five indices, the chosen slot and the list selector are all written into
' Question, which is the only place the round is kept once the method ends. The word and meaning
' tables are local arrays, rebuilt on every call, so only the indices outlive the prompt.
' RandomSATMeaning supplies the indices and RandomWord picks the correct slot; the Answered
' counter decides whether the score line is cleared.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Variables, Threads, & Stuff"

    ''' <summary>
    ''' SAT is copied onto Question.Language for each question. Only while Answered is 0 does
    ''' RePromptSAT reset the score text.
    ''' </summary>
    Dim SAT As Integer = 6

#End Region
#Region "Prompts"


    ''' <summary>
    ''' No value is returned, so callers should not read the result. The work is done through
    ''' Question and the labels.
    ''' </summary>
    Private Function RePromptSAT()

        ' Holds 216 words at indices 0 through 215. It is matched to SATVocabularyMeanings only by
        ' position: the meaning of the word at index i is the entry at index i of the other array.
        ' Any insert, removal or reorder must be made at the same position in both arrays, or
        ' every word after that point will be shown with the wrong meaning.
        Dim SATVocabularyWords() As String = {"abbreviate", _
        "abridge", _
        "abstain", _
        "acrimonious", _
        "adulation", _
        "adversity", _
        "affected", _
        "alacrity", _
        "alleviate", _
        "ambivalent", _
        "amicable", _
        "anachronistic", _
        "anomaly", _
        "antiseptic", _
        "arable", _
        "arbitrary", _
        "ascetic", _
        "astute", _
        "audacious", _
        "auspicious", _
        "belated", _
        "benevolent", _
        "bereft", _
        "bourgeois", _
        "camaraderie", _
        "capricious", _
        "caustic", _
        "circumlocution", _
        "circumvent", _
        "cloying", _
        "cognizant", _
        "collaborate", _
        "competent", _
        "composure", _
        "concise", _
        "condolence", _
        "conformity", _
        "consolation", _
        "consummate", _
        "contemporary", _
        "convoluted", _
        "criterion", _
        "curtail", _
        "debunk", _
        "decry", _
        "delegate", _
        "demure", _
        "derivative", _
        "destitute", _
        "diffident", _
        "digress", _
        "diligent", _
        "discern", _
        "discomfit", _
        "discredit", _
        "discrepancy", _
        "disparity", _
        "disruptive", _
        "dissipate", _
        "diverge", _
        "divination", _
        "divisive", _
        "divulge", _
        "durable", _
        "eclectic", _
        "egoism", _
        "elusive", _
        "emollient", _
        "empirical", _
        "encroach", _
        "engender", _
        "ephemeral", _
        "euphoric", _
        "exacerbate", _
        "exculpate", _
        "expedite", _
        "expiate", _
        "expropriate", _
        "extenuate", _
        "extricate", _
        "exuberant", _
        "fallacy", _
        "feral", _
        "florid", _
        "fractious", _
        "fraternize", _
        "frivolity", _
        "fugitive", _
        "genial", _
        "gratuitous", _
        "guileless", _
        "hackneyed", _
        "hierarchy", _
        "iconoclast", _
        "impeccable", _
        "impinge", _
        "impute", _
        "incisive", _
        "inconsequential", _
        "incorrigible", _
        "indeterminate", _
        "indistinct", _
        "induce", _
        "ingenious", _
        "innate", _
        "inoculate", _
        "insolence", _
        "insurgency", _
        "interlocutor", _
        "intrepid", _
        "intuitive", _
        "invariable", _
        "inveterate", _
        "irrational", _
        "languid", _
        "laudatory", _
        "lethargic", _
        "lithe", _
        "lucid", _
        "malediction", _
        "malinger", _
        "mediate", _
        "mercurial", _
        "mimicry", _
        "mollify", _
        "mundane", _
        "mutable", _
        "nocturnal", _
        "nondescript", _
        "novice", _
        "nurture", _
        "objective", _
        "obscure", _
        "obsolete", _
        "obtrusive", _
        "onerous", _
        "opulent", _
        "ostentatious", _
        "pariah", _
        "pathology", _
        "penitent", _
        "perceptive", _
        "perfunctory", _
        "persevere", _
        "peruse", _
        "phlegmatic", _
        "plastic", _
        "potentate", _
        "preamble", _
        "predatory", _
        "predominant", _
        "presumptuous", _
        "procrastinate", _
        "proficient", _
        "prolific", _
        "propriety", _
        "protagonist", _
        "proximity", _
        "pundit", _
        "purify", _
        "querulous", _
        "rationale", _
        "reciprocate", _
        "reconcile", _
        "recuperate", _
        "refurbish", _
        "relevance", _
        "remorse", _
        "renovate", _
        "replete", _
        "resilient", _
        "responsive", _
        "revere", _
        "sagacious", _
        "sanctimonious", _
        "scrupulous", _
        "secrete", _
        "sequential", _
        "servile", _
        "solace", _
        "spurious", _
        "stagnate", _
        "stimulus", _
        "strenuous", _
        "substantiated", _
        "superficial", _
        "suppress", _
        "surreptitious", _
        "sustain", _
        "talisman", _
        "tedium", _
        "temperance", _
        "tentative", _
        "terrestrial", _
        "timorous", _
        "tolerant", _
        "tranquility", _
        "transient", _
        "translucent", _
        "treacherous", _
        "trite", _
        "truncate", _
        "unheralded", _
        "unparalleled", _
        "untenable", _
        "unyielding", _
        "utilitarian", _
        "validate", _
        "venerate", _
        "vestige", _
        "vicarious", _
        "vindicate", _
        "virtuoso", _
        "volatile", _
        "whimsical", _
        "zealous"}

        ' Holds 216 meanings, aligned with SATVocabularyWords by index: index 0 pairs "abbreviate"
        ' with "to shorten", and index 215 pairs "zealous" with "filled with eagerness, fervor, or
        ' passion". Some texts repeat. "to shorten" belongs to abbreviate, abridge and curtail,
        ' and "to cause" belongs to engender and induce. So two labels can show identical text
        ' even when their indices differ.
        Dim SATVocabularyMeanings() As String = {"to shorten", _
        "to shorten", _
        "to refrain from", _
        "biting, harsh, caustic", _
        "extreme admiration", _
        "misfortune", _
        "false, artificial", _
        "promptness, speed", _
        "to lessen or relieve", _
        "with conflicting emotions", _
        "friendly, peaceable", _
        "out of the proper time", _
        "something irregular or abnormal", _
        "destroying certain germs", _
        "plowable", _
        "subject to personal judgment", _
        "austere or abstemious", _
        "shrewd; clever", _
        "bold, daring, adventurous", _
        "favorable", _
        "late", _
        "kind and charitable", _
        "deprived of something", _
        "of the middle class", _
        "fellowship", _
        "unpredictable, willful, whimsical", _
        "burning, corrosive", _
        "a roundabout expression", _
        "to get around", _
        "overly sweet or sentimental", _
        "aware, mindful", _
        "to work together", _
        "able enough", _
        "calm, self-assurance", _
        "brief or succinct", _
        "a pity for someone else’s sorrow or loss; sympathy", _
        "an agreement with or adherence to custom or rule", _
        "a relief or comfort in sorrow or suffering", _
        "to complete or perfect", _
        "of the same period", _
        "twisting, complicated, intricate", _
        "a standard for judgment", _
        "to shorten", _
        "to expose as false", _
        "to publicly disapprove", _
        "to give responsibility", _
        "modest or shy", _
        "taken from a particular source", _
        "very poor", _
        "hesitant, reserved, shy", _
        "to wander from the main purpose or theme", _
        "working hard and steadily", _
        "to see or distinguish", _
        "to defeat or thwart", _
        "to defame or disbelieve", _
        "a difference or inconsistency", _
        "difference in quality or kind", _
        "causing disorder, interrupting", _
        "to scatter or squander", _
        "to move in different directions", _
        "the art of predicting the future", _
        "causing disagreement or disunity", _
        "to reveal", _
        "long lasting", _
        "chosen from various sources", _
        "excessive concern with oneself", _
        "hard to capture, grasp, or understand", _
        "softening or soothing", _
        "based on experience or personal observation", _
        "to trespass", _
        "to cause", _
        "quickly disappearing; transient", _
        "a feeling of extreme happiness and well-being; elation", _
        "to make severe", _
        "to free of blame", _
        "to speed up", _
        "to atone for", _
        "to seize ownership of", _
        "to make less serious", _
        "to disentangle", _
        "joyful; vigorous; abundant", _
        "a false belief", _
        "wild", _
        "flowery; fancy; reddish", _
        "troublesome, unruly", _
        "to associate intimately", _
        "lack of seriousness; levity", _
        "a fleeing person", _
        "friendly, gracious", _
        "free of charge", _
        "without cunning; innocent", _
        "without originality, trite", _
        "a graded system of officials", _
        "an attacker of cherished beliefs", _
        "flawless", _
        "to strike or encroach", _
        "to attribute", _
        "sharp", _
        "of little importance", _
        "not to be reformed", _
        "not definitely known", _
        "unclear, uncertain", _
        "to cause", _
        "inventive; clever", _
        "inborn, native", _
        "to immunize", _
        "an attitude or behavior that is bold and disrespectful", _
        "uprising, rebellion", _
        "a participant in a conversation", _
        "fearless and resolute", _
        "known directly, without apparent thought or effort", _
        "unchanging, constant", _
        "persistent, habitual", _
        "unreasonable", _
        "moving slowly and weakly", _
        "giving praise", _
        "lacking energy; sluggish", _
        "flexible and graceful", _
        "clear and understandable", _
        "a curse", _
        "to feign sickness", _
        "to settle a dispute between parties", _
        "unpredictable", _
        "imitation, aping", _
        "to appease in temper", _
        "everyday, ordinary, commonplace", _
        "likely to change", _
        "occurring or active by night", _
        "of no particular kind", _
        "a beginner", _
        "to nourish or help to grow", _
        "something aimed at", _
        "not clear or prominent", _
        "no longer in use", _
        "overly prominent", _
        "heavy, burdensome", _
        "rich, lavish", _
        "overly showy, pretentious", _
        "an outcast", _
        "the study of disease", _
        "sorry for a sin or fault", _
        "keen; observant", _
        "done without care", _
        "to continue steadfastly", _
        "to read closely", _
        "unemotional or unenthusiastic", _
        "moldable", _
        "a powerful ruler", _
        "an introductory statement", _
        "feeding on animals; plundering", _
        "greatest in numbers or influence", _
        "going beyond the limits of courtesy or appropriateness", _
        "to delay", _
        "skillful, adept", _
        "productive", _
        "appropriateness", _
        "the main character", _
        "closeness, nearness", _
        "a learned person", _
        "to make or become pure", _
        "complaining, whining", _
        "reasonable basis for action", _
        "to give in return", _
        "to bring into agreement", _
        "to regain health", _
        "to renovate", _
        "connection to the matter at hand; pertinence", _
        "a regret for wrongdoing", _
        "to repair or refurbish", _
        "filled abundantly", _
        "springing back", _
        "reacting readily", _
        "to hold in deep respect", _
        "discerning, wise", _
        "hypocritically devout", _
        "very careful", _
        "to discharge", _
        "arranged in an order or series", _
        "slavishly submissive", _
        "to console", _
        "false, fake", _
        "to become stale through lack of movement or change", _
        "something that rouses action", _
        "vigorous; active", _
        "verified or supported by evidence", _
        "shallow, obvious, or insignificant", _
        "to subdue or repress", _
        "done in secret", _
        "to support or maintain", _
        "an amulet", _
        "boredom", _
        "moderation", _
        "experimental; in trial", _
        "of the Earth", _
        "fearful, timid", _
        "accepting, enduring", _
        "freedom from disturbance or turmoil; calm", _
        "passing quickly", _
        "transmitting light diffusely", _
        "untrustworthy or disloyal; dangerous or unreliable", _
        "commonplace or hackneyed", _
        "to cut off", _
        "little known, unexpected", _
        "without equal", _
        "impossible to defend", _
        "firm, resolute, obdurate", _
        "of practical use", _
        "to officially approve or confirm", _
        "to revere", _
        "a slight trace", _
        "done or suffered in place of another", _
        "to uphold or justify", _
        "a person of special skill", _
        "explosive; rapidly changeable", _
        "erratic in behavior", _
        "filled with eagerness, fervor, or passion"}

        ' Each of the five slots gets its own index from RandomSATMeaning. The same index is later
        ' used in both arrays, so it must lie in 0 to 215, or the lookups below throw
        ' IndexOutOfRangeException. No comparison among the five draws is made in this method, so
        ' nothing here stops two slots from holding the same index.
        Question.Answer1 = RandomSATMeaning()
        Question.Answer2 = RandomSATMeaning()
        Question.Answer3 = RandomSATMeaning()
        Question.Answer4 = RandomSATMeaning()
        Question.Answer5 = RandomSATMeaning()
        ' The list selector is stored with the indices so the whole question sits in Question.
        Question.Language = SAT

        ' Labels 1 to 5 show the meanings in slot order, so Label n holds the meaning for Answer
        ' n. For example, if Question.Answer4 is 0, Label4 reads "to shorten". The word picked
        ' below refers back to these same slots, which is what ties the displayed word to exactly
        ' one of these labels.
        Label1.Text = SATVocabularyMeanings(Question.Answer1)
        Label2.Text = SATVocabularyMeanings(Question.Answer2)
        Label3.Text = SATVocabularyMeanings(Question.Answer3)
        Label4.Text = SATVocabularyMeanings(Question.Answer4)
        Label5.Text = SATVocabularyMeanings(Question.Answer5)

        ' Sets the prompt for the user, while the word being asked about goes on Label6 below.
        ToolStripStatusLabel2.Text = "What does the above word mean?"

        ' RandomWord picks which of the five slots is the correct one, and the index is kept in
        ' Question.Result. The If chain maps Result 0 to 4 onto Answer1 to Answer5. For example,
        ' Result 2 puts SATVocabularyWords(Question.Answer3) on Label6, so the matching meaning is
        ' the one already on Label3. A value outside 0 to 4 matches no branch, and Label6 keeps
        ' the text from the previous round.
        Question.Result = RandomWord()
        If Question.Result = 0 Then Label6.Text = SATVocabularyWords(Question.Answer1)
        If Question.Result = 1 Then Label6.Text = SATVocabularyWords(Question.Answer2)
        If Question.Result = 2 Then Label6.Text = SATVocabularyWords(Question.Answer3)
        If Question.Result = 3 Then Label6.Text = SATVocabularyWords(Question.Answer4)
        If Question.Result = 4 Then Label6.Text = SATVocabularyWords(Question.Answer5)
        ' Centres Label6 horizontally, using the form's outer Width. Example: a form 600 wide and
        ' a label 120 wide give Left = 300 - 60 = 240. The / operator yields a Double, which is
        ' rounded to a whole number when stored in Left. This runs after Label6.Text is set, so
        ' the width used is the one the label has while showing the new word.
        Label6.Left = (Me.Width / 2) - (Label6.Width / 2)

        ' The zero score is written only while Answered is 0. In any other case the existing score
        ' text is left as it is.
        If Answered = 0 Then ToolStripStatusLabel1.Text = "0% = 0 of 0"


    End Function
#End Region
End Class
