''' <summary>
''' Holds fixed help texts for the application's screens. Each topic has its own parameterless
''' function, which builds its text in a local String by appending sentences and returns it
''' unchanged. No function reads or keeps any state, so they can be called in any order and
''' repeatedly, and every call returns an equal string. Paragraphs are separated with vbNewLine.
''' Most texts use three in a row, leaving two blank lines, while the backup text uses two.
''' </summary>
Public Class helpall1
    ''' <summary>
    ''' Two paragraphs, one on backing up and one on restoring, joined by two vbNewLine so that a
    ''' single blank line falls between them.
    ''' </summary>
    Function getbackup() As String
        Dim h As String
        h = "To backup the current copy, click browse, select the desired location and click save." & vbNewLine & vbNewLine
        h = h & "To restore from the backed up copy, select the file from the desired location and click restore."
        Return h
    End Function

    ''' <summary>
    ''' Three paragraphs: loading the last profile, loading or deleting any profile, and adding a
    ''' profile. Three vbNewLine are appended after each of the first two, giving two blank lines
    ''' between paragraphs, and the text ends without a trailing break.
    ''' </summary>
    Function getprofile1() As String
        Dim h As String
        h = "To load the last profile through which this software was run, enter the password in the section titled 'Load Last Used Profile in this computer' and click Load Last Profile." & vbNewLine & vbNewLine & vbNewLine
        h = h & "To load any profile, enter the username and password in the 'Load Profile' section. You can also choose to delete the profile from this section." & vbNewLine & vbNewLine & vbNewLine
        h = h & "To create a profile, enter the desired username and password and click Add Profile in 'Add Profile' section."
        Return h
    End Function

    ''' <summary>
    ''' A single paragraph with no line breaks, on importing or merging another profile into the one
    ''' currently logged in.
    ''' </summary>
    Function importprofile() As String
        Dim h As String
        h = "You can import/merge a profile to the currently logged in profile by selecting the profile that you want to import from the dropdown and providing the password. You can import/merge profiles to have a holistic view of your financial health."
        Return h
    End Function

    ''' <summary>
    ''' The first sentence keeps a trailing space before the three vbNewLine that open the note, so
    ''' that space ends the first line. The note warns that the entered balance may later change
    ''' through imported statements.
    ''' </summary>
    Function newaccounts() As String
        Dim h As String

        h = "To add an account, enter the desired username, account id, balance, and click Add. "
        h = h & vbNewLine & vbNewLine & vbNewLine & "Note that this balance will change if you decide to import your bank statements to this account. In case of OFX Files, the balance will be auto updated. In case of other files, the balance may not be auto updated."
        Return h
    End Function

    ''' <summary>
    ''' One paragraph telling users to edit account details in place, followed by the
    ''' last-updated-date rule the text describes for imported statements.
    ''' </summary>
    Function editaccounts() As String
        Dim h As String
        h = "Change the details of your account by simply clicking on the detail and entering the new detail. Please note that when you import any statement, only the transactions in the statement which occurred later than the last updated date of the account will be added to the account you are importing into. Other transactions occurring prior to the last updated date will not be reflected in the balance."
        Return h
    End Function


    ''' <summary>
    ''' Instructions for adding a transaction and a vendor, then a note after two blank lines
    ''' explaining credit versus expense amounts.
    ''' </summary>
    Function addtransactions() As String
        Dim h As String
        h = "To add a transaction, select the account that the transaction belongs to, select the vendor, and enter the desired amount and the date of transaction. If the vendor is not present, add a vendor by entering the vendor name in the Add Vendor text box and click Add."
        h = h & vbNewLine & vbNewLine & vbNewLine & "Note that Credit means the money that you are getting back and Expense  is the money that is going out from your pocket. Therefore, you can only categorize and manipulate expense amounts."
        Return h
    End Function

    ''' <summary>
    ''' One unbroken paragraph on editing a transaction's category and its other details.
    ''' </summary>
    Function edittransactions() As String
        Dim h As String
        h = "Simply double click on the category to change the account and category details. Select the transaction detail and enter the new data to change other details of the account."
        Return h
    End Function


    ''' <summary>
    ''' Four paragraphs: the purpose of splitting and merging with examples, how to split, how to
    ''' merge, and a closing note. Each later paragraph is prefixed rather than suffixed with three
    ''' vbNewLine, so the text neither starts nor ends with a break.
    ''' </summary>
    Function mergesplittransall1() As String
        Dim h As String
        h = "You can split a transaction to keep a better track of your expenses. Imagine yourself taking out cash from ATM and spending it on three different vendors. On the flip side, you can merge transactions as well. Imagine yourself buying the same item from the same store multiple times and you want to track those transactions as one transaction."
        h = h & vbNewLine & vbNewLine & vbNewLine & "First, you select the transactions by selecting the date range. To Split the transactions, select the transaction you want to split, select or add vendor to which you want to assign the split amount, enter date and confirm split."
        h = h & vbNewLine & vbNewLine & vbNewLine & "To merge transactions, select multiple transactions you want to merge, select or add vendor to which you want to assign the merge amount, enter date and confirm split."
        h = h & vbNewLine & vbNewLine & vbNewLine & "Note that merge or split does not work for credit amounts."
        Return h
    End Function


    ''' <summary>
    ''' Three paragraphs defining a saving goal and, through a January-to-December example, naming
    ''' the two report menu paths the text points to for checking progress and deviation.
    ''' </summary>
    Function goalsall1() As String
        Dim h As String
        h = "A Saving Goal is basically a short term saving plan that you create. Plan for the expenses and incomes for the next couple of months. You can then check if you are on track to achieve your Saving goal or how far you have deviated from your Goal."
        h = h & vbNewLine & vbNewLine & vbNewLine & "For example, you may create a Saving Goal from January to December in January. In July, based on your expenses between January and July, you can check if you are still on track by going to Reports > Saving Goal – Projected Savings menu."
        h = h & vbNewLine & vbNewLine & vbNewLine & "At December, you can check how far you have deviated from your Goal by going to Reports > Saving Goal – Estimated vs. Actual."
        Return h
    End Function

    ''' <summary>
    ''' Three step headings, each followed by its explanation as a separate paragraph, and a final
    ''' pointer to a report menu. Every piece after the first heading is prefixed by three
    ''' vbNewLine, giving eight paragraphs separated by two blank lines.
    ''' </summary>
    Function getbuddysplitall1() As String
        Dim h As String
        h = "Step 1: Buddy Split – My Friends"
        h = h & vbNewLine & vbNewLine & vbNewLine & "Imagine yourself going on a trip with your friends. At the end of the trip, you want to know who owes what. To be able to do that, all you have to do is add friends and add transactions. "
        h = h & vbNewLine & vbNewLine & vbNewLine & "This window allows you to add friends and this is the first step of the buddy split process. Simply click the cell and enter the friend details."
        h = h & vbNewLine & vbNewLine & vbNewLine & "Step 2: Buddy Split – Add Transactions/Import Transactions"
        h = h & vbNewLine & vbNewLine & vbNewLine & "The second step in this process is to add transactions. You can add transactions by directly creating a transaction or importing the existing transactions. Simply enter the transaction details of who owes whom and you are done."
        h = h & vbNewLine & vbNewLine & vbNewLine & "Step 3: Buddy Split – View Transactions"
        h = h & vbNewLine & vbNewLine & vbNewLine & "The final step in this process is to view who owes what from a holistic view. This window provides you with that view."
        h = h & vbNewLine & vbNewLine & vbNewLine & "To know the amount you owe to each buddy or the amount you will receive, go to Reports -> Buddy Report."
        Return h
    End Function

    ''' <summary>
    ''' The longest text, eight paragraphs about a separate automation tool: what it is, automating
    ''' statement downloads, other uses, the QIF file naming rule shown by an example, running it,
    ''' recording a mimic with an example, and where to get it.
    ''' </summary>
    Function getjustmimic1() As String
        Dim h As String
        h = "JustMimic is a maco recorder and computer automation software from Tortero Technologies Pvt. Ltd."
        h = h & vbNewLine & vbNewLine & vbNewLine & "You can use JustMimic to automate downloading of bank statements to a specific folder, and the new transactions in ofx and qif files will be automatically processed by SolteVik on startup."
        h = h & vbNewLine & vbNewLine & vbNewLine & "You may also use JustMimic to automate bill payments, stock data download etc. JustMimic encrypts your username and password to your hard drive, so your data and personal details never leaves your computer. You can set the directory of initial download from Tools > Configuration."
        h = h & vbNewLine & vbNewLine & vbNewLine & "For QIF Files, you must append the account name with the default file name separated by a '-'. For example, if you are downloading file1.qif for importing into account1, please save the file as account1-file1.qif in the same folder. For ofx files, no renaming is necessary. You download the file only once and save it as a mimic in JustMimic. Later you may run the Mimic from JustMimic to automatically open the website, enter your username and password, and download the file with proper filename in the designated folder."
        h = h & vbNewLine & vbNewLine & vbNewLine & "JustMimic is included free with SolteVik, but you must run the software after closing SolteVik. You may also use JustMimic to record other common tasks that you perform regularly, and schedule tasks to be performed at startup as well."
        h = h & vbNewLine & vbNewLine & vbNewLine & "To record a new mimic for any program, always click on Start > Programs and then the program name to start the program. Even if an instance of the program is running, do not use the open instance of the program."
        h = h & vbNewLine & vbNewLine & vbNewLine & "For example, if you would like to record an online bill payment, click on Start > Program > Browser name to start the browser. Then navigate to the site, enter username, password, pay bill, close the site, and stop recording."
        h = h & vbNewLine & vbNewLine & vbNewLine & "Download JustMimic fom http://www.kahantechnologies.example. In case you did not receive your free license, please email support@kahantechnologies.example."
        Return h
    End Function
End Class
